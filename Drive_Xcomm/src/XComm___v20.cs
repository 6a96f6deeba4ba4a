/*
 * Declares the managed binding to a COM dual interface, so .NET code can call a component whose
 * code lives outside this assembly. Every member is an InternalCall with no managed body, and the
 * runtime forwards each call to the COM object. Early-bound calls go through the vtable slot that
 * the member's position fixes, and late-bound calls go through IDispatch by the member's DispId.
 * Arguments go in by value, and results come back through the return value and the many [In, Out]
 * ref parameters, which the component may overwrite. No state is kept on the managed side; all of
 * it belongs to the COM object.
 */
namespace Drive_Xcomm
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The Guid must equal the IID the component registers, or QueryInterface fails and casting an
    /// object to this type throws InvalidCastException. FDual makes the interface both
    /// IDispatch-based and vtable-bound, so declaration order fixes the vtable layout. Inserting,
    /// removing or reordering a member shifts every later slot, and early-bound calls then reach
    /// the wrong method even though every DispId is still correct. No member sets PreserveSig, so a
    /// failing HRESULT from any call surfaces as an exception, not as a return value.
    /// </summary>
    [Guid("725FE463-BD45-410A-97C5-7EA06A16BB39"), ComImport, TypeLibType(TypeLibTypeFlags.FDual)]
    public interface XComm___v20
    {
        /// <summary>
        /// The getter and the setter share one DispId, which COM automation treats as a
        /// property-get and a property-put on the same member id. Each accessor still takes its own
        /// vtable slot, getter first, in declaration order.
        /// </summary>
        [DispId(0x68030000)]
        bool DisabledServer { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] [param: In] set; }
        /// <summary>
        /// NCard goes in by value; every other argument is passed by reference and may be written
        /// back. Pwr crosses as a BSTR. Pwr and Delay are Optional, so a C# caller may leave them
        /// out and the compiler then supplies defaults. A caller that needs a written-back value
        /// must pass a real variable with ref, because a value passed without ref to a COM method
        /// goes into a hidden temporary and its update is lost.
        /// </summary>
        [DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_Card([In] int NCard, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref short Delay);
        /// <summary>
        /// VAddress is in-only here, while Svr and the optional Pwr make a round trip, so a change
        /// the component makes to them reaches the caller only through variables passed with ref.
        /// </summary>
        [DispId(0x60030007), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadCard([In] int VAddress, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// The bool return is marshalled as a VARIANT_BOOL and converted on return, with any
        /// nonzero value becoming true. The method takes no arguments, so whatever it connects to
        /// is not chosen by the caller here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030008)]
        bool ConnectSRV();
        /// <summary>
        /// Same shape as ConnectSRV: no arguments and a bool result, with a failing HRESULT raising
        /// an exception rather than giving false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030009)]
        bool ConnectWS();
        /// <summary>
        /// PhoneNumber is in-only, while Msg, Srv and Pwr are all by reference. Unlike most
        /// members, Pwr is not Optional here, so every call must supply it.
        /// </summary>
        [DispId(0x6003000f), MethodImpl(MethodImplOptions.InternalCall)]
        void Send_SMS([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Same parameter shape as Send_SMS, with the in-only first argument named Address and Pwr
        /// again required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030010)]
        void Send_E_Mail([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Same shape as Send_SMS and Send_E_Mail. The three differ only in DispId, vtable slot and
        /// the name of the first parameter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030011)]
        void Send_Fax([In, MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// UnmanagedType.Struct on an object return marshals it as a VARIANT. The managed result
        /// can therefore be null, a boxed primitive, a string or a COM object, and callers must
        /// check its runtime type before casting it.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x60030017), MethodImpl(MethodImplOptions.InternalCall)]
        object LocalVoice([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out, Optional] ref short Voice);
        /// <summary>
        /// The signature is identical to LocalVoice, so the two are told apart only by DispId and
        /// slot position. Mixing them up in a call compiles without complaint.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x60030018), MethodImpl(MethodImplOptions.InternalCall)]
        object VoiceOnTheNet([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out, Optional] ref short Voice);
        /// <summary>
        /// IP is in-only, Port is an int by reference, Msg is a BSTR by reference and Srv is
        /// optional. As with the voice members, the VARIANT result needs a runtime type check.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x6003001f), MethodImpl(MethodImplOptions.InternalCall)]
        object WriteSocket([In, MarshalAs(UnmanagedType.BStr)] string IP, [In, Out] ref int Port, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// One in-only BSTR goes in and a BSTR comes back. The marshaller turns the returned BSTR
        /// into a managed string and frees the native copy.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030026)]
        string SendPassword([In, MarshalAs(UnmanagedType.BStr)] string Pass);
        /// <summary>
        /// VAddress is a short here, while ReadLogCard, DeleteAllMemoryAux and ReadCard take an int
        /// of the same name. Passing an int address means narrowing it, and a value such as 40000
        /// does not fit the range -32768..32767.
        /// </summary>
        [DispId(0x6003002d), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadNumTransAux([In] short VAddress, [In, Out] ref short Srv);
        /// <summary>
        /// Srv is an int by reference here, not the short used by most members, so a short variable
        /// cannot be passed with ref without a separate int copy.
        /// </summary>
        [DispId(0x6003002e), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadLogCard([In] int VAddress, [In, Out] ref int Srv);
        /// <summary>
        /// Both Srv (an int) and Pwr are required and by reference. Neither can be omitted, unlike
        /// the optional Pwr on many display and DMX members.
        /// </summary>
        [DispId(0x6003002f), MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteAllMemoryAux([In] int VAddress, [In, Out] ref int Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Takes no arguments and returns a short, so the value comes entirely from the component's
        /// own state; MaxPlc and MaxEny share this shape.
        /// </summary>
        [DispId(0x60030037), MethodImpl(MethodImplOptions.InternalCall)]
        short MaxSrv();
        /// <summary>
        /// Same shape as MaxSrv: no arguments, short result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030038)]
        short MaxPlc();
        /// <summary>
        /// Ind goes in by value, Srv makes a round trip, and the int result comes from the
        /// component.
        /// </summary>
        [DispId(0x60030039), MethodImpl(MethodImplOptions.InternalCall)]
        int PlcType([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Within a bracket the order of attributes has no effect, so [Optional, In, MarshalAs,
        /// Out] means the same as [In, Out, Optional, MarshalAs]. ShortDt is a bool by reference,
        /// marshalled as a VARIANT_BOOL pointer. Value and Code are optional BSTRs that the
        /// component may fill in.
        /// </summary>
        [DispId(0x6003003a), MethodImpl(MethodImplOptions.InternalCall)]
        int DT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool ShortDt, [Optional, In, MarshalAs(UnmanagedType.BStr), Out] ref string Value, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Address is a short by value, unlike the string Address of DT and WR. Srv, Value and Code
        /// make a round trip, and the result is a BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003b)]
        string WK0([In] short Address, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string Value, [Out, MarshalAs(UnmanagedType.BStr), Optional, In] ref string Code);
        /// <summary>
        /// PLC_IN and PLC_OUT share the same signature, a string Address plus round-tripped Ind and
        /// Srv, so only the member chosen decides which DispId is called.
        /// </summary>
        [DispId(0x6003003e), MethodImpl(MethodImplOptions.InternalCall)]
        bool PLC_IN([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Same shape as PLC_IN, with a bool result converted from a VARIANT_BOOL.
        /// </summary>
        [DispId(0x6003003f), MethodImpl(MethodImplOptions.InternalCall)]
        bool PLC_OUT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Adds optional Value and Code BSTRs to the PLC_IN shape. Leaving them out lets the
        /// compiler pass defaults, and any text the component writes into them is then discarded.
        /// </summary>
        [DispId(0x60030042), MethodImpl(MethodImplOptions.InternalCall)]
        bool WR([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string Value, [Out, MarshalAs(UnmanagedType.BStr), Optional, In] ref string Code);
        /// <summary>
        /// Same parameters as WR but with an int result, so code that switches between them must
        /// change how it handles the result.
        /// </summary>
        [DispId(0x60030043), MethodImpl(MethodImplOptions.InternalCall)]
        int SV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Out, In, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [Optional, In, MarshalAs(UnmanagedType.BStr), Out] ref string Code);
        /// <summary>
        /// Same parameters as PLC_IN, without Value or Code, and with an int result.
        /// </summary>
        [DispId(0x60030044), MethodImpl(MethodImplOptions.InternalCall)]
        int EV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Same as WK0 without the Srv argument, so there is no server selector to pass or read
        /// back.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60030045), MethodImpl(MethodImplOptions.InternalCall)]
        string WK1([In] short Address, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Same signature as PLC_IN and PLC_OUT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030046)]
        bool MX([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Same signature as WR.
        /// </summary>
        [DispId(0x60030047), MethodImpl(MethodImplOptions.InternalCall)]
        bool MY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string Code);
        /// <summary>
        /// Address is a short by value here, while the similar members take a string Address.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030048)]
        bool IH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Short Address with optional Value and Code. It is otherwise shaped like WR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030049)]
        bool OH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Another member with WR's exact signature; only the DispId and slot differ.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004c)]
        bool WL([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Same parameter list as DT, with optional ShortDt, Value and Code, and an int result.
        /// </summary>
        [DispId(0x6003004d), MethodImpl(MethodImplOptions.InternalCall)]
        int LDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Out, In, Optional] ref bool ShortDt, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [MarshalAs(UnmanagedType.BStr), Optional, In, Out] ref string Code);
        /// <summary>
        /// Ind is in-only, Srv makes a round trip, and the bool result is converted from a
        /// VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004e)]
        bool K0([In] short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Like K0 but without Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004f)]
        bool K1([In] short Ind, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Point goes in as a BSTR, Value and Code may be omitted, and the result comes back as a
        /// managed string.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003005f)]
        string DataPoint([In, MarshalAs(UnmanagedType.BStr)] string Point, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// One in-only BSTR and a BSTR result; nothing else is round-tripped.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006f)]
        string Send_Log([In, MarshalAs(UnmanagedType.BStr)] string Msg);
        /// <summary>
        /// Same no-argument, short-returning shape as MaxSrv and MaxPlc.
        /// </summary>
        [DispId(0x60030077), MethodImpl(MethodImplOptions.InternalCall)]
        short MaxEny();
        /// <summary>
        /// Ind is in by value, Srv is by reference, and the result is a BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60030080), MethodImpl(MethodImplOptions.InternalCall)]
        string EnergyData([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Value is in-only here, while Ind, Srv and the optional Code are by reference. This is
        /// the reverse of most members, where Value can be written back.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030081)]
        string AuxEnergy([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// A short goes in and a short comes out. VirtualAddress below takes a short CPU_Address
        /// and returns an int, the opposite width on the result.
        /// </summary>
        [DispId(0x60030082), MethodImpl(MethodImplOptions.InternalCall)]
        short CPU_Address([In] short Address, [In, Out] ref short Srv);
        /// <summary>
        /// The first argument is in-only. The next three BSTRs are required references, and XData1
        /// and XData2 may be omitted.
        /// </summary>
        [DispId(0x6003008a), MethodImpl(MethodImplOptions.InternalCall)]
        short Local_card([In, MarshalAs(UnmanagedType.BStr)] string Num_card, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Ora, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string XData1, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string XData2);
        /// <summary>
        /// Same parameter layout as Set_Band: a short index in, two BSTRs by reference, then
        /// Address, Svr and optional Pwr by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003008b)]
        void Set_Fasce([In] short Num_Fascia, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Fine, [In, Out] ref short Address, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Code is an int by value, Srv makes a round trip, and Data is an optional BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030093)]
        void Busy([In] int Code, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Data);
        /// <summary>
        /// Srv is Optional here, so the call can be made with just the file name.
        /// </summary>
        [DispId(0x60030094), MethodImpl(MethodImplOptions.InternalCall)]
        void FrameCapture([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// TimeRecorder is a short by value. NameFile is by reference, so the component may hand
        /// back a different name.
        /// </summary>
        [DispId(0x60030095), MethodImpl(MethodImplOptions.InternalCall)]
        void VideoCapture([In] short TimeRecorder, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// Value is in-only and Srv optional; SetLowerLimit has the identical shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030096)]
        void SetUpperLimit([In] short Value, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// Same shape as SetUpperLimit, so swapping the two calls compiles without complaint.
        /// </summary>
        [DispId(0x60030097), MethodImpl(MethodImplOptions.InternalCall)]
        void SetLowerLimit([In] short Value, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// Destination is an int by value; NameFile and the optional Srv are by reference.
        /// </summary>
        [DispId(0x60030098), MethodImpl(MethodImplOptions.InternalCall)]
        void MyVideo([In] int Destination, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// Takes a short in, returns an int, and round-trips Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003009e)]
        int VirtualAddress([In] short CPU_Address, [In, Out] ref short Srv);
        /// <summary>
        /// Process is an int by value and the result is a 32-bit float.
        /// </summary>
        [DispId(0x600300a3), MethodImpl(MethodImplOptions.InternalCall)]
        float TaskTime([In] int Process, [In, Out] ref short Srv);
        /// <summary>
        /// One in-only BSTR command and a BSTR result; SysCnfAux and SysCnfPlc below add an
        /// optional Value.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300a4)]
        string SysCnf([In, MarshalAs(UnmanagedType.BStr)] string Command);
        /// <summary>
        /// Short Address by value, with Ind and Srv by reference and a BSTR result.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600300b1), MethodImpl(MethodImplOptions.InternalCall)]
        string MSV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Like MSV plus optional Value and Code BSTRs by reference.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600300b2), MethodImpl(MethodImplOptions.InternalCall)]
        string MEV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string Code);
        /// <summary>
        /// Pwr is required here, unlike the optional Pwr of nearby display members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300ba)]
        void ResetInput([In] short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// ValueLed is in-only. ValueBuzzer, Ind, Srv and the required Pwr are all by reference.
        /// </summary>
        [DispId(0x600300c2), MethodImpl(MethodImplOptions.InternalCall)]
        void SetLedPRX([In] short ValueLed, [In, Out] ref short ValueBuzzer, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Num_Inp is in by value and Pwr is required.
        /// </summary>
        [DispId(0x600300ca), MethodImpl(MethodImplOptions.InternalCall)]
        void ResetOneInput([In] short Num_Inp, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Value goes in as a BSTR, TimeOFF is a short by reference, and Pwr is optional.
        /// WriteDSPBackLight has the identical shape.
        /// </summary>
        [DispId(0x600300d2), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPBuzzer([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, MarshalAs(UnmanagedType.BStr), Out] ref string Pwr);
        /// <summary>
        /// Same signature as WriteDSPBuzzer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d3)]
        void WriteDSPBackLight([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Msg is the only in-only argument. The eight shorts that follow share one type, so a
        /// swapped pair compiles without error; named arguments guard against that when changing
        /// calls.
        /// </summary>
        [DispId(0x600300d4), MethodImpl(MethodImplOptions.InternalCall)]
        void DSPWriteMsg([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out] ref short Num_Line, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// MsgL1 is in-only, while MsgL2 and MsgL3 are references. The mode and time shorts follow
        /// in the same order as in DSPWriteMsg, but there is no Num_Line.
        /// </summary>
        [DispId(0x600300d5), MethodImpl(MethodImplOptions.InternalCall)]
        void DSPWrite3Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Extends DSPWrite3Msg with a fourth line, MsgL4, placed before the mode shorts. The
        /// positions of every later argument shift by one compared with the three-line form.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d6)]
        void DSPWrite4Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [MarshalAs(UnmanagedType.BStr), In, Out] ref string MsgL4, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind is in by value, Srv by reference, and Pwr is optional.
        /// </summary>
        [DispId(0x600300d7), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDisplay([In] short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Button is in by value; the other arguments follow the usual Ind, Srv, optional Pwr
        /// pattern.
        /// </summary>
        [DispId(0x600300df), MethodImpl(MethodImplOptions.InternalCall)]
        void ResetButtonDSP([In] short Button, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Command is in-only and Value is an optional reference that may come back changed;
        /// SysCnfPlc has the same shape.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600300f0), MethodImpl(MethodImplOptions.InternalCall)]
        string SysCnfAux([In, MarshalAs(UnmanagedType.BStr)] string Command, [MarshalAs(UnmanagedType.BStr), Optional, In, Out] ref string Value);
        /// <summary>
        /// Identical signature to SysCnfAux, told apart only by DispId.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600300f1), MethodImpl(MethodImplOptions.InternalCall)]
        string SysCnfPlc([In, MarshalAs(UnmanagedType.BStr)] string Command, [MarshalAs(UnmanagedType.BStr), Optional, In, Out] ref string Value);
        /// <summary>
        /// Void, with one in-only BSTR; any failure shows up only as an exception.
        /// </summary>
        [DispId(0x600300f2), MethodImpl(MethodImplOptions.InternalCall)]
        void ProcessName([In, MarshalAs(UnmanagedType.BStr)] string Name);
        /// <summary>
        /// WordOut is a required BSTR by reference, so the component can rewrite it. Pwr is
        /// optional.
        /// </summary>
        [DispId(0x600300fa), MethodImpl(MethodImplOptions.InternalCall)]
        void SetAllOutput([In, Out, MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In, Out] ref short Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string Pwr);
        /// <summary>
        /// Code is an int by value. The attribute list on Pwr, with Out listed before In, still
        /// means in/out like the others.
        /// </summary>
        [DispId(0x600300fb), MethodImpl(MethodImplOptions.InternalCall)]
        void SubCode([In] int Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Out, MarshalAs(UnmanagedType.BStr), Optional, In] ref string Pwr);
        /// <summary>
        /// Value is a short by value; the rest follow the Ind, Srv, optional Pwr pattern.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300fc)]
        void ReadLogCassaforte([In] short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// The first argument is in-only. The next six are required references of mixed int, short
        /// and BSTR types, and Data1 and Data2 are optional ints. The result is a BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030112)]
        string WriteCard([In] int CodeImp, [In, Out] ref int CardNum, [In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In, Out] ref short Timeframes, [In, Out, Optional] ref int Data1, [Optional, In, Out] ref int Data2);
        /// <summary>
        /// The optional Pwr comes before the optional CodeB and LivB. Supplying CodeB while leaving
        /// Pwr out needs a named argument, or the value is bound to the wrong parameter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003011b)]
        void WriteValidCode([In] int CodeA, [In, Out] ref short LivA, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref int CodeB, [In, Out, Optional] ref short LivB);
        /// <summary>
        /// value1 and value2 are required. Code and value3 through Value8 are optional BSTR
        /// references, so calls usually name the optional ones they pass to avoid positional
        /// mistakes.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60030126), MethodImpl(MethodImplOptions.InternalCall)]
        string MDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [MarshalAs(UnmanagedType.BStr), In, Out] ref string value1, [MarshalAs(UnmanagedType.BStr), In, Out] ref string value2, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string value3, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value4, [MarshalAs(UnmanagedType.BStr), Optional, In, Out] ref string Value5, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value6, [MarshalAs(UnmanagedType.BStr), Optional, In, Out] ref string Value7, [Optional, MarshalAs(UnmanagedType.BStr), In, Out] ref string Value8);
        /// <summary>
        /// Value is an int by value, followed by the Ind, Srv, optional Pwr pattern.
        /// </summary>
        [DispId(0x6003012f), MethodImpl(MethodImplOptions.InternalCall)]
        void SetOutPrx([In] int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Same signature as WR, MY and WL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003013e)]
        bool WY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Takes a BSTR and returns a byte, so the result always lies in 0..255.
        /// </summary>
        [DispId(0x60030147), MethodImpl(MethodImplOptions.InternalCall)]
        byte ByteDecode([In, MarshalAs(UnmanagedType.BStr)] string CodeByte);
        /// <summary>
        /// Value is an in-only BSTR, followed by Ind and Srv by reference and an optional Pwr.
        /// </summary>
        [DispId(0x60030150), MethodImpl(MethodImplOptions.InternalCall)]
        void CommandScene([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind is in by value and Srv by reference; the method returns nothing else.
        /// </summary>
        [DispId(0x60030151), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDimmer([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Register is in by value. Value, Ind, Srv and the optional Pwr are by reference.
        /// </summary>
        [DispId(0x60030152), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDimmer([In] short Register, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// No arguments and no result, so success can only be seen as the absence of an exception;
        /// StartWorkstation is the same.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015b)]
        void StartServer();
        /// <summary>
        /// Same shape as StartServer.
        /// </summary>
        [DispId(0x6003015c), MethodImpl(MethodImplOptions.InternalCall)]
        void StartWorkstation();
        /// <summary>
        /// myName is in-only, and ISActive is a bool by reference marshalled as a VARIANT_BOOL
        /// pointer, so a real bool variable is needed to read the flag back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015d)]
        int SerchApp([In, MarshalAs(UnmanagedType.BStr)] string myName, [In, Out] ref bool ISActive);
        /// <summary>
        /// lForm is passed as an IDispatch pointer, so a managed object goes out through a
        /// COM-callable wrapper. Whatever reference comes back is converted from IDispatch again.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030177)]
        void LockMouse([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lForm);
        /// <summary>
        /// No arguments; it is the counterpart in name to LockMouse and takes no form reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030178)]
        void UnlockMouse();
        /// <summary>
        /// Flag is a short by value, Srv is by reference, and Value is an optional BSTR; the result
        /// is a bool.
        /// </summary>
        [DispId(0x60030189), MethodImpl(MethodImplOptions.InternalCall)]
        bool Ext_Process_Flag([In] short Flag, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string Value);
        /// <summary>
        /// Value is in-only, followed by the Ind, Srv, optional Pwr pattern; WriteDSPSetting has
        /// the same layout.
        /// </summary>
        [DispId(0x60030192), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteEnabledCnfDSP([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Same shape as WriteEnabledCnfDSP, with the in-only BSTR named Code.
        /// </summary>
        [DispId(0x60030193), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPSetting([In, MarshalAs(UnmanagedType.BStr)] string Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string Pwr);
        /// <summary>
        /// Cmd is in-only. Id and Srv are short references and Value is an optional BSTR.
        /// </summary>
        [DispId(0x6003019c), MethodImpl(MethodImplOptions.InternalCall)]
        void MultimediaPlayer([In, MarshalAs(UnmanagedType.BStr)] string Cmd, [In, Out] ref short Id, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// key is a short by value, and all four BSTRs after it are required references; the result
        /// is a BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x6003019e), MethodImpl(MethodImplOptions.InternalCall)]
        string IntSyswin([In] short key, [MarshalAs(UnmanagedType.BStr), In, Out] ref string name1, [MarshalAs(UnmanagedType.BStr), In, Out] ref string name2, [MarshalAs(UnmanagedType.BStr), In, Out] ref string nameValue, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// Ind in, Srv by reference, BSTR result. CounterIn2 and CounterIn3 share this exact
        /// signature.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600301a8), MethodImpl(MethodImplOptions.InternalCall)]
        string CounterIn1([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Same signature as CounterIn1.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600301a9), MethodImpl(MethodImplOptions.InternalCall)]
        string CounterIn2([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Same signature as CounterIn1.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600301aa), MethodImpl(MethodImplOptions.InternalCall)]
        string CounterIn3([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Same inputs as the CounterIn members, but void, so any result stays with the component.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301ab)]
        void ReadCounter([In] short Ind, [In, Out] ref short Srv);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301ac)]
        string ObjVersion();
        /// <summary>
        /// Value declares a DefaultParameterValue, so leaving it out sends that default, while
        /// leaving out Code sends the compiler default for a string. NumReg is a short by reference
        /// before Ind and Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301bb)]
        int DTHP([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short NumReg, [In, Out] ref short Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), Optional, MarshalAs(UnmanagedType.BStr), In, Out] ref string Value, [MarshalAs(UnmanagedType.BStr), Optional, In, Out] ref string Code);
        /// <summary>
        /// Returns a Flag value marshalled with the default interop rules for that type; Address is
        /// a short by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301bc)]
        Flag HP_ReadIO([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Registry is in-only and four BSTRs are required references. Leaving out Value sends "*",
        /// taken from its DefaultParameterValue.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600301c6), MethodImpl(MethodImplOptions.InternalCall)]
        string XML([In, MarshalAs(UnmanagedType.BStr)] string Registry, [MarshalAs(UnmanagedType.BStr), In, Out] ref string Root, [MarshalAs(UnmanagedType.BStr), In, Out] ref string key, [MarshalAs(UnmanagedType.BStr), In, Out] ref string Section, [MarshalAs(UnmanagedType.BStr), In, Out] ref string nameValue, [DefaultParameterValue("*"), MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string Value);
        /// <summary>
        /// Buffer is an int by value and the result is a 32-bit float.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301d9)]
        float BufferCount([In] int Buffer, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Pause is a C# optional parameter defaulting to 10, so a bare call sends 10. It is
        /// in-only, so nothing comes back.
        /// </summary>
        [DispId(0x600301db), MethodImpl(MethodImplOptions.InternalCall)]
        void CallFilter([In] int Pause = 10);
        /// <summary>
        /// Index is in by value, followed by Ind, Srv and an optional Pwr by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301e6)]
        void ReadDaikinMode([In] short Index, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Command is an int by value. Value is a required BSTR reference placed before Ind and
        /// Srv, an order that differs from most members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f1)]
        void HP_ReadConfiguration([In] int Command, [MarshalAs(UnmanagedType.BStr), In, Out] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Same order as HP_ReadConfiguration, plus a required Pwr at the end.
        /// </summary>
        [DispId(0x600301f2), MethodImpl(MethodImplOptions.InternalCall)]
        void HP_WriteConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), In, Out] ref string Pwr);
        /// <summary>
        /// DayWeek is in-only. Master, Node, Ind and Srv are short references.
        /// </summary>
        [DispId(0x600301f3), MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadChrono([In] short DayWeek, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Fifteen parameters, eight of them consecutive Hour shorts, so a shifted argument is not
        /// caught by type checks. Pwr is required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f4)]
        void HP_WriteChrono([In] short Master, [In, Out] ref short Node, [In, Out] ref short Group, [In, Out] ref short Hour1, [In, Out] ref short Hour2, [In, Out] ref short Hour3, [In, Out] ref short Hour4, [In, Out] ref short Hour5, [In, Out] ref short Hour6, [In, Out] ref short Hour7, [In, Out] ref short Hour8, [In, Out] ref short DayWeek, [In, Out] ref short Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), In, Out] ref string Pwr);
        /// <summary>
        /// IS_Slave is a bool by reference between the short references. Pwr is required.
        /// </summary>
        [DispId(0x600301f5), MethodImpl(MethodImplOptions.InternalCall)]
        void ResetOneInputIO([In] short Num_Inp, [In, Out] ref short MasterIO, [In, Out] ref short SlaveIO, [In, Out] ref bool IS_Slave, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Mode is a byte by value and Value is a short by reference. Attended is an optional bool,
        /// and Pwr has a DefaultParameterValue used when it is left out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030200)]
        void DMX_SetValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Value, [In, Out] ref short Delay1, [In, Out] ref short Delay2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool Attended, [DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string Pwr);
        /// <summary>
        /// Same shape as DMX_ReadDefaultValue; neither takes a Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030201)]
        void DMX_ReadValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Same signature as DMX_ReadValue, told apart only by DispId.
        /// </summary>
        [DispId(0x60030202), MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_ReadDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Value is a byte here, limited to 0..255, while DMX_SetValue takes a short Value. A
        /// caller holding a short must narrow it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030203)]
        void DMX_WriteDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref byte Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), In, Out, Optional, DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Ind is in by value, Srv by reference, and Pwr falls back to its DefaultParameterValue
        /// when left out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030204)]
        void DMX_Reset([In] short Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string Pwr);
        /// <summary>
        /// Ind is an int by reference here while Srv stays a short. Data is a required BSTR
        /// reference; ReadValue has the same layout.
        /// </summary>
        [DispId(0x6003020f), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Same signature as WriteValue, so Data can come back filled by the component.
        /// </summary>
        [DispId(0x60030210), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue(""), In, Out] ref string Pwr);
        /// <summary>
        /// An int goes in and a Flag comes back, using the same return type as HP_ReadIO.
        /// </summary>
        [DispId(0x60030211), MethodImpl(MethodImplOptions.InternalCall)]
        Flag WordDecode([In] int WordValue);
        /// <summary>
        /// Master defaults to 5 when left out. Pwr after it has no DefaultParameterValue, so it
        /// gets the compiler default.
        /// </summary>
        [DispId(0x6003021c), MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_Phone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, DefaultParameterValue((short) 5), Optional] ref short Master, [Optional, MarshalAs(UnmanagedType.BStr), In, Out] ref string Pwr);
        /// <summary>
        /// Ind is an int by value and MasterHP is an optional bool by reference.
        /// </summary>
        [DispId(0x6003021d), MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteGsmLog([In] int Ind, [In, Out] ref short Srv, [In, Out, DefaultParameterValue(""), Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Optional, In, Out] ref bool MasterHP);
        /// <summary>
        /// Adds an optional NumLog int whose DefaultParameterValue is 0xffff, used whenever the
        /// caller leaves it out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021e)]
        void ReadGsmLog([In] int Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), Optional, In, Out, DefaultParameterValue("")] ref string Pwr, [In, Out, Optional] ref bool MasterHP, [In, Out, DefaultParameterValue(0xffff), Optional] ref int NumLog);
        /// <summary>
        /// MasterHP is a short here with a default of 0, whereas the log members take a bool
        /// MasterHP, so the two are not interchangeable.
        /// </summary>
        [DispId(0x6003021f), MethodImpl(MethodImplOptions.InternalCall)]
        void CheckPhone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue((short) 0)] ref short MasterHP);
        /// <summary>
        /// Ind is an int by value. Srv and the short MasterHP, default 0, are by reference.
        /// </summary>
        [DispId(0x60030220), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadPhone([In] int Ind, [In, Out] ref short Srv, [In, Out, DefaultParameterValue((short) 0), Optional] ref short MasterHP);
        /// <summary>
        /// Same signature as ReadPhone.
        /// </summary>
        [DispId(0x60030221), MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteAllPhone([In] int Ind, [In, Out] ref short Srv, [DefaultParameterValue((short) 0), Optional, In, Out] ref short MasterHP);
        /// <summary>
        /// MyMonth is an optional byte, MyYear an optional BSTR and RootData an optional BSTR; only
        /// NameFile is required.
        /// </summary>
        [DispId(0x60030222), MethodImpl(MethodImplOptions.InternalCall)]
        void Log_Show([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [In, Out, Optional] ref byte MyMonth, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string MyYear, [MarshalAs(UnmanagedType.BStr), Optional, In, Out] ref string RootData);
        /// <summary>
        /// Like Send_SMS with an extra Ind by reference between Msg and Srv, so positional calls
        /// copied from Send_SMS misalign. Pwr is required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003022a)]
        void Send_SMS_HP([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// An int in and an int out, with no Ind or Srv. IntegertoWord has the same shape, so
        /// mixing them up compiles without complaint.
        /// </summary>
        [DispId(0x60030235), MethodImpl(MethodImplOptions.InternalCall)]
        int WordToInteger([In] int Valore);
        /// <summary>
        /// Same signature as WordToInteger.
        /// </summary>
        [DispId(0x60030236), MethodImpl(MethodImplOptions.InternalCall)]
        int IntegertoWord([In] int Value);
        /// <summary>
        /// Like Enabled_Phone with an extra TimeFrame short before VAddress. Master again defaults
        /// to 5.
        /// </summary>
        [DispId(0x60030241), MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_PhonePass([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref short TimeFrame, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, DefaultParameterValue((short) 5), Optional] ref short Master, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// NBand is a short by value, Ind is an int by reference, and Pwr has a
        /// DefaultParameterValue.
        /// </summary>
        [DispId(0x6003024c), MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Band([In] short NBand, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, DefaultParameterValue(""), Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Same layout as Set_Fasce: two BSTR references for the times, then Address, Svr and an
        /// optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003024d)]
        void Set_Band([In] short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out] ref short Address, [In, Out] ref short Svr, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// Master is in by value, while Line, Ballast, Value, Ind and Srv are all short references;
        /// DALI_OnOff_Group differs only in having Group instead of Ballast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030258)]
        void DALI_OnOff_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Same signature as DALI_OnOff_Ballast.
        /// </summary>
        [DispId(0x60030259), MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_OnOff_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// level and Fade are byte references, so each is limited to 0..255; DALI_Dimmer_Group has
        /// the same layout.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025a)]
        void DALI_Dimmer_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), Optional, In, Out, DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Same signature as DALI_Dimmer_Ballast.
        /// </summary>
        [DispId(0x6003025b), MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// SceneL1 and SceneL2 are System.Array references, marshalled as SAFEARRAYs whose element
        /// type follows the arrays passed. The component may hand back different arrays.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025c)]
        void DALI_Go_To_Scene([In] short Master, [In, Out] ref Array SceneL1, [In, Out] ref Array SceneL2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, DefaultParameterValue(""), Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind is in by value and Srv by reference, with no Pwr.
        /// </summary>
        [DispId(0x6003025d), MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadStatusDALI([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// All five parameters are by reference, including Master, so every one of them may come
        /// back changed. Cmd is an int here but a short in SendFillPacked.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030270)]
        string FillPacket([In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref bool PacWrite, [In, Out] ref int Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd);
        /// <summary>
        /// Master is in-only. Zone and the int Value are references, and Pwr is optional with a
        /// default.
        /// </summary>
        [DispId(0x6003027b), MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Same leading arguments as Set_Digital_AV, without Value or Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027c)]
        void Read_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Adds a Command short before the int Value, compared with Set_Digital_AV.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027d)]
        void Set_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// Same as Set_Analog_AV without Value or Pwr.
        /// </summary>
        [DispId(0x6003027e), MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Scenery is a short reference; the rest follow the Ind, Srv, optional Pwr pattern.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027f)]
        void Set_Scenery_AV([In] short Master, [In, Out] ref short Scenery, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, DefaultParameterValue(""), Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// IR_Command is a System.Array reference, marshalled as a SAFEARRAY, so its element type
        /// follows the array the caller supplies.
        /// </summary>
        [DispId(0x60030280), MethodImpl(MethodImplOptions.InternalCall)]
        void IR_Command_AV([In] short Master, [In, Out] ref Array IR_Command, [In, Out] ref short Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), In, Out, DefaultParameterValue(""), Optional] ref string Pwr);
        /// <summary>
        /// Master is in by value; Ind, Srv and the defaulted Pwr are by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003028b)]
        void Reset_AV([In] short Master, [In, Out] ref short Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// A short goes in and an int comes out, while Master, Node and Srv make a round trip and
        /// may be updated.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003029b)]
        int VirtualCpu_Address([In] short CPU_Address, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Srv);
        /// <summary>
        /// Value is in-only and optional with a DefaultParameterValue. Code is an optional
        /// reference, and the call can be made with no arguments at all.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003029e)]
        bool StandbySvr([Optional, DefaultParameterValue(""), In, MarshalAs(UnmanagedType.BStr)] string Value, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string Code);
        /// <summary>
        /// Ind is in by value and Srv by reference; the method has no result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302a9)]
        void Status([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Register is an int by value, Bit a byte reference and Value a bool reference marshalled
        /// as a VARIANT_BOOL pointer; the result is an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302b9)]
        int WriteBit([In] int Register, [In, Out] ref byte Bit, [In, Out] ref bool Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        /// <summary>
        /// Pwr has a non-empty DefaultParameterValue, so leaving it out sends that literal rather
        /// than the empty default most members use. Cmd is a short here, not an int as in
        /// FillPacket.
        /// </summary>
        [DispId(0x600302c7), MethodImpl(MethodImplOptions.InternalCall)]
        void SendFillPacked([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out] ref short Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In, Out] ref bool SendWrite, [In, Out, Optional, DefaultParameterValue("pippo"), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Master is in-only; Node, Ind, Srv and the defaulted Pwr are by reference.
        /// </summary>
        [DispId(0x600302d2), MethodImpl(MethodImplOptions.InternalCall)]
        void SendEnabled([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Address is in-only, Subject and Msg are required references, Attachment has a
        /// DefaultParameterValue, and Pwr is optional without one.
        /// </summary>
        [DispId(0x600302e4), MethodImpl(MethodImplOptions.InternalCall)]
        void Service_Email([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Subject, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Attachment, [MarshalAs(UnmanagedType.BStr), Optional, In, Out] ref string Pwr);
        /// <summary>
        /// NBand is a short reference here, unlike the by-value NBand of Read_Band. Pwr has a
        /// default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302ef)]
        void Read_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out] ref short Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue(""), In, Out] ref string Pwr);
        /// <summary>
        /// The start and stop times are split into four separate BSTR references, hour and minute
        /// each. Positional mistakes between them compile without complaint.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302f0)]
        void Set_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [MarshalAs(UnmanagedType.BStr), In, Out] ref string StopMinute, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, MarshalAs(UnmanagedType.BStr), In, Out, DefaultParameterValue("")] ref string Pwr);
    }
}
