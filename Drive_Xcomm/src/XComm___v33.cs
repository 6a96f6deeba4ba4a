/*
 * Declares, for COM interop, the interface through which managed code calls an external COM
 * component; every member has its body supplied by the runtime, which forwards each call to the
 * COM object, so no logic runs on the managed side. Callers get an instance by casting a COM
 * object to this interface, which makes the runtime query that object for the interface Guid. Most
 * members return their results through [In, Out] ref parameters rather than return values, so
 * callers pass variables and read them back after the call. Strings cross as BSTRs. Member order,
 * signatures and DispIds must match the component's own definition exactly.
 */
namespace Drive_Xcomm
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport marks the type as implemented by a COM object, and the Guid is the interface ID
    /// requested when an object is cast to it, so it must stay identical to the component's.
    /// TypeLibType 0x10 is the FHidden type-library flag and does not change how calls are made.
    /// With no InterfaceType attribute the interface is treated as dual, so early-bound calls go
    /// through vtable slots in declaration order after the IUnknown and IDispatch slots. Adding,
    /// removing or reordering members shifts every later slot and sends calls to the wrong method.
    /// </summary>
    [ComImport, Guid("93D1E40D-19AE-444F-9649-1171DDD2AF8E"), TypeLibType((short) 0x10)]
    public interface XComm___v33
    {
        /// <summary>
        /// Read-write property whose getter and setter share one DispId, as COM property pairs do.
        /// Each get or set is a call into the component, so nothing is cached on the managed side.
        /// </summary>
        [DispId(0x68030000)]
        bool DisabledServer { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        /// <summary>
        /// NCard goes in by value only. Activity, VAddress and Svr are copied in and copied back
        /// after the call, so the caller must pass variables and read them afterward. Pwr and Delay
        /// are optional references with no declared default.
        /// </summary>
        [DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_Card([In] int NCard, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref short Delay);
        /// <summary>
        /// VAddress is passed by value, while Svr and the optional Pwr string are in/out. If the
        /// component replaces the BSTR, the caller's variable receives a new managed string.
        /// </summary>
        [DispId(0x60030007), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadCard([In] int VAddress, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Takes no arguments and returns the component's bool. PreserveSig is not set on any
        /// member here, so a failing HRESULT is raised as a COMException instead of coming back as
        /// false.
        /// </summary>
        [DispId(0x60030008), MethodImpl(MethodImplOptions.InternalCall)]
        bool ConnectSRV();
        /// <summary>
        /// Has the same shape as ConnectSRV but a separate slot and DispId, so neither can stand in
        /// for the other.
        /// </summary>
        [DispId(0x60030009), MethodImpl(MethodImplOptions.InternalCall)]
        bool ConnectWS();
        /// <summary>
        /// Only PhoneNumber is input-only. Msg, Srv and Pwr are all required in/out references, so
        /// a caller must supply a variable for each even when it needs no value back.
        /// </summary>
        [DispId(0x6003000f), MethodImpl(MethodImplOptions.InternalCall)]
        void Send_SMS([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Has the Send_SMS layout with Address in place of PhoneNumber. Msg and Pwr are both
        /// string references and are matched by position, so swapping them still compiles and is
        /// marshaled without complaint.
        /// </summary>
        [DispId(0x60030010), MethodImpl(MethodImplOptions.InternalCall)]
        void Send_E_Mail([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// A third member with the Send_SMS layout. It is told apart only by its DispId and vtable
        /// position.
        /// </summary>
        [DispId(0x60030011), MethodImpl(MethodImplOptions.InternalCall)]
        void Send_Fax([In, MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// The Struct return marshaling means the component returns a VARIANT, which arrives as a
        /// boxed managed value, or null for an empty variant. Callers must cast the result to the
        /// expected type.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x60030017), MethodImpl(MethodImplOptions.InternalCall)]
        object LocalVoice([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out, Optional] ref short Voice);
        /// <summary>
        /// Uses the same parameters and VARIANT return as LocalVoice. Voice is an optional in/out
        /// short with no declared default.
        /// </summary>
        [DispId(0x60030018), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object VoiceOnTheNet([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out, Optional] ref short Voice);
        /// <summary>
        /// Port is an int passed by reference. For COM-imported interfaces C# lets callers leave
        /// off ref, in which case a temporary copy is passed and any value the component writes
        /// back is discarded. Srv is optional here.
        /// </summary>
        [DispId(0x6003001f), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object WriteSocket([In, MarshalAs(UnmanagedType.BStr)] string IP, [In, Out] ref int Port, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// The input and the result are both BSTRs. The returned string is allocated by the
        /// component and freed by the marshaler once it has been converted to a managed string.
        /// </summary>
        [DispId(0x60030026), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SendPassword([In, MarshalAs(UnmanagedType.BStr)] string Pass);
        /// <summary>
        /// VAddress is a short here, while ReadCard and ReadLogCard take an int. A value such as
        /// 40000 fits those members but must be narrowed before it can be passed here, where the
        /// limit is 32767.
        /// </summary>
        [DispId(0x6003002d), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadNumTransAux([In] short VAddress, [In, Out] ref short Srv);
        /// <summary>
        /// Srv is an int reference here, not the short used by most members. Passing a short
        /// variable does not compile, and the width has to match the component's slot.
        /// </summary>
        [DispId(0x6003002e), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadLogCard([In] int VAddress, [In, Out] ref int Srv);
        /// <summary>
        /// All three arguments are required. Srv is an int and Pwr a BSTR, and both are written
        /// back after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002f)]
        void DeleteAllMemoryAux([In] int VAddress, [In, Out] ref int Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Returns a 16-bit count straight from the component, with no range check on the managed
        /// side.
        /// </summary>
        [DispId(0x60030037), MethodImpl(MethodImplOptions.InternalCall)]
        short MaxSrv();
        /// <summary>
        /// Has the same shape as MaxSrv, with a separate slot.
        /// </summary>
        [DispId(0x60030038), MethodImpl(MethodImplOptions.InternalCall)]
        short MaxPlc();
        /// <summary>
        /// Ind goes in by value and Srv by reference. The int result is the component's return
        /// value and is separate from anything written into Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030039)]
        int PlcType([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Address is input-only, and Ind and Srv are required references. ShortDt, Value and Code
        /// are optional references with no declared defaults, so callers can leave off the trailing
        /// ones.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003a)]
        int DT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool ShortDt, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Takes Address as a short rather than a string and has no Ind reference. The BSTR result
        /// is converted to a managed string on return.
        /// </summary>
        [DispId(0x6003003b)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string WK0([In] short Address, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Takes the address as a string plus required Ind and Srv references, and returns a bool.
        /// </summary>
        [DispId(0x6003003e), MethodImpl(MethodImplOptions.InternalCall)]
        bool PLC_IN([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Its parameters match PLC_IN; only the DispId and vtable slot differ, and they decide
        /// which routine the component runs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003f)]
        bool PLC_OUT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Value and Code are optional in/out BSTRs. When the caller leaves them off, the compiler
        /// supplies the arguments, so anything the component writes into them does not reach the
        /// caller.
        /// </summary>
        [DispId(0x60030042), MethodImpl(MethodImplOptions.InternalCall)]
        bool WR([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Takes the same parameters as WR but returns an int instead of a bool. The return types
        /// differ per slot, so the declarations cannot be merged.
        /// </summary>
        [DispId(0x60030043), MethodImpl(MethodImplOptions.InternalCall)]
        int SV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Takes only the address string and the Ind and Srv short references, with no optional
        /// Value or Code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030044)]
        int EV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Has the WK0 layout without the Srv reference; Value and Code stay optional.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60030045)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string WK1([In] short Address, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Has the same parameters as EV but returns a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030046)]
        bool MX([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Its five-argument list matches WR exactly, including the optional Value and Code.
        /// </summary>
        [DispId(0x60030047), MethodImpl(MethodImplOptions.InternalCall)]
        bool MY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Address is a short here rather than a string, as it is in OH.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030048)]
        bool IH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Takes the IH parameters plus optional Value and Code BSTR references.
        /// </summary>
        [DispId(0x60030049), MethodImpl(MethodImplOptions.InternalCall)]
        bool OH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Its parameter list matches WR and MY at a different slot.
        /// </summary>
        [DispId(0x6003004c), MethodImpl(MethodImplOptions.InternalCall)]
        bool WL([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Has the same six parameters as DT, including the optional ShortDt bool, which crosses as
        /// a COM boolean.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004d)]
        int LDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool ShortDt, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Ind goes in by value and Srv is a required reference. Value and Code are optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004e)]
        bool K0([In] short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Has the K0 layout without the Srv reference.
        /// </summary>
        [DispId(0x6003004f), MethodImpl(MethodImplOptions.InternalCall)]
        bool K1([In] short Ind, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Point is input-only, Value and Code are optional references, and the result comes back
        /// as a BSTR string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003005f)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DataPoint([In, MarshalAs(UnmanagedType.BStr)] string Point, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Takes one input BSTR and returns a BSTR. Nothing is passed by reference, so the return
        /// value is the only output.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006f)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string Send_Log([In, MarshalAs(UnmanagedType.BStr)] string Msg);
        /// <summary>
        /// Returns a 16-bit count, like MaxSrv and MaxPlc.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030077)]
        short MaxEny();
        /// <summary>
        /// Ind goes in by value and Srv by reference, and the result is a BSTR string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030080)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EnergyData([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Value is input-only here, while Ind, Srv and the optional Code are references that are
        /// written back after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030081)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string AuxEnergy([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Takes a short and returns a short, whereas VirtualAddress returns an int, so the widths
        /// of the two results differ.
        /// </summary>
        [DispId(0x60030082), MethodImpl(MethodImplOptions.InternalCall)]
        short CPU_Address([In] short Address, [In, Out] ref short Srv);
        /// <summary>
        /// Returns a short and writes back level, Data, Ora and the optional XData1 and XData2.
        /// Num_card goes in only.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003008a)]
        short Local_card([In, MarshalAs(UnmanagedType.BStr)] string Num_card, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Ora, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string XData1, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string XData2);
        /// <summary>
        /// Inizio and Fine are in/out BSTR references, Address and Svr are required, and Pwr is
        /// optional. The layout is the same as Set_Band at a different slot.
        /// </summary>
        [DispId(0x6003008b), MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Fasce([In] short Num_Fascia, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Fine, [In, Out] ref short Address, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Code is an int passed by value. The optional Data reference has no declared default.
        /// </summary>
        [DispId(0x60030093), MethodImpl(MethodImplOptions.InternalCall)]
        void Busy([In] int Code, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Data);
        /// <summary>
        /// NameFile is input-only. Srv is optional here, unlike most members, where it is required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030094)]
        void FrameCapture([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// TimeRecorder is passed by value as a 16-bit number. NameFile is an in/out reference, so
        /// the component can replace the string.
        /// </summary>
        [DispId(0x60030095), MethodImpl(MethodImplOptions.InternalCall)]
        void VideoCapture([In] short TimeRecorder, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// Value is passed by value as a signed short, so callers are limited to -32768 through
        /// 32767. Srv is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030096)]
        void SetUpperLimit([In] short Value, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// Has the same shape as SetUpperLimit under its own DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030097)]
        void SetLowerLimit([In] short Value, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// Destination is an int passed by value. NameFile is required and Srv is optional, and
        /// both are references.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030098)]
        void MyVideo([In] int Destination, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// Takes a short and returns an int, the reverse of the widths used by CPU_Address.
        /// </summary>
        [DispId(0x6003009e), MethodImpl(MethodImplOptions.InternalCall)]
        int VirtualAddress([In] short CPU_Address, [In, Out] ref short Srv);
        /// <summary>
        /// Process goes in as an int, and the result is a 32-bit float.
        /// </summary>
        [DispId(0x600300a3), MethodImpl(MethodImplOptions.InternalCall)]
        float TaskTime([In] int Process, [In, Out] ref short Srv);
        /// <summary>
        /// Takes a command string and returns a BSTR. SysCnfAux and SysCnfPlc add an optional Value
        /// reference to this shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300a4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnf([In, MarshalAs(UnmanagedType.BStr)] string Command);
        /// <summary>
        /// Address is a short by value, Ind and Srv are references, and the result is a BSTR.
        /// </summary>
        [DispId(0x600300b1), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MSV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Takes the MSV parameters plus optional Value and Code references.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300b2)]
        string MEV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Pwr is required here, so a call that leaves it off does not compile.
        /// </summary>
        [DispId(0x600300ba), MethodImpl(MethodImplOptions.InternalCall)]
        void ResetInput([In] short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// ValueLed goes in by value, while ValueBuzzer is a reference like Ind and Srv. Pwr is
        /// required.
        /// </summary>
        [DispId(0x600300c2), MethodImpl(MethodImplOptions.InternalCall)]
        void SetLedPRX([In] short ValueLed, [In, Out] ref short ValueBuzzer, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Num_Inp is passed by value. Ind, Srv and Pwr are all required references.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300ca)]
        void ResetOneInput([In] short Num_Inp, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Value is input-only. TimeOFF, Ind and Srv are required references, and Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d2)]
        void WriteDSPBuzzer([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Uses the same layout as WriteDSPBuzzer.
        /// </summary>
        [DispId(0x600300d3), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPBackLight([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Msg goes in by value, and the eight numeric arguments from Num_Line to Srv are all
        /// required short references. Because they share one type, an argument in the wrong
        /// position still compiles and reaches the wrong slot.
        /// </summary>
        [DispId(0x600300d4), MethodImpl(MethodImplOptions.InternalCall)]
        void DSPWriteMsg([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out] ref short Num_Line, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Only MsgL1 is input-only. MsgL2 and MsgL3 are in/out references, followed by the same
        /// short parameters as DSPWriteMsg without Num_Line.
        /// </summary>
        [DispId(0x600300d5), MethodImpl(MethodImplOptions.InternalCall)]
        void DSPWrite3Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Adds MsgL4 to the DSPWrite3Msg layout. Arguments are matched by position, so the order
        /// must stay exactly as declared.
        /// </summary>
        [DispId(0x600300d6), MethodImpl(MethodImplOptions.InternalCall)]
        void DSPWrite4Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind goes in by value, Srv by reference, and Pwr is optional.
        /// </summary>
        [DispId(0x600300d7), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDisplay([In] short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Button goes in by value, followed by Ind, Srv and an optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300df)]
        void ResetButtonDSP([In] short Button, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Value is an optional reference with no declared default, so callers may pass only the
        /// command.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300f0)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfAux([In, MarshalAs(UnmanagedType.BStr)] string Command, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// Has the same shape as SysCnfAux at a separate slot.
        /// </summary>
        [DispId(0x600300f1), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfPlc([In, MarshalAs(UnmanagedType.BStr)] string Command, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// Takes one input string and returns nothing. The only result the caller can see is an
        /// exception if the call fails.
        /// </summary>
        [DispId(0x600300f2), MethodImpl(MethodImplOptions.InternalCall)]
        void ProcessName([In, MarshalAs(UnmanagedType.BStr)] string Name);
        /// <summary>
        /// WordOut is a required reference, so the component can rewrite the caller's string.
        /// </summary>
        [DispId(0x600300fa), MethodImpl(MethodImplOptions.InternalCall)]
        void SetAllOutput([In, Out, MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Code is an int passed by value. Value and Pwr are optional references.
        /// </summary>
        [DispId(0x600300fb), MethodImpl(MethodImplOptions.InternalCall)]
        void SubCode([In] int Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Value is a short passed by value, followed by Ind, Srv and an optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300fc)]
        void ReadLogCassaforte([In] short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// CodeImp goes in by value. CardNum, level, FlagControl, DateScad, HourScad and Timeframes
        /// are required references, and Data1 and Data2 are optional ints. The result is a BSTR.
        /// </summary>
        [DispId(0x60030112), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WriteCard([In] int CodeImp, [In, Out] ref int CardNum, [In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In, Out] ref short Timeframes, [In, Out, Optional] ref int Data1, [In, Out, Optional] ref int Data2);
        /// <summary>
        /// The optional CodeB and LivB come after Pwr, so a caller must give Pwr first or use named
        /// arguments to supply CodeB.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003011b)]
        void WriteValidCode([In] int CodeA, [In, Out] ref short LivA, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref int CodeB, [In, Out, Optional] ref short LivB);
        /// <summary>
        /// value1, value2, Ind and Srv are required, and Code and value3 through Value8 are
        /// optional references. Named arguments let a caller set, for example, Value5 alone without
        /// the optionals before it.
        /// </summary>
        [DispId(0x60030126)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string value3, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value4, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value5, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value6, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value7, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value8);
        /// <summary>
        /// Value is an int passed by value, followed by Ind, Srv and an optional Pwr.
        /// </summary>
        [DispId(0x6003012f), MethodImpl(MethodImplOptions.InternalCall)]
        void SetOutPrx([In] int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Its parameter list matches WR at a separate slot.
        /// </summary>
        [DispId(0x6003013e), MethodImpl(MethodImplOptions.InternalCall)]
        bool WY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// CodeByte is the only argument, and the result is a byte in the range 0 to 255.
        /// </summary>
        [DispId(0x60030147), MethodImpl(MethodImplOptions.InternalCall)]
        byte ByteDecode([In, MarshalAs(UnmanagedType.BStr)] string CodeByte);
        /// <summary>
        /// Value goes in by value, followed by Ind, Srv and an optional Pwr.
        /// </summary>
        [DispId(0x60030150), MethodImpl(MethodImplOptions.InternalCall)]
        void CommandScene([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind goes in by value and Srv by reference, and there is no return value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030151)]
        void ReadDimmer([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Register is passed by value and Value by reference, so the component can write back into
        /// Value.
        /// </summary>
        [DispId(0x60030152), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDimmer([In] short Register, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Has no parameters and no return value, so failure reaches the caller only as an
        /// exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015b)]
        void StartServer();
        /// <summary>
        /// Parameterless like StartServer, with a separate slot.
        /// </summary>
        [DispId(0x6003015c), MethodImpl(MethodImplOptions.InternalCall)]
        void StartWorkstation();
        /// <summary>
        /// ISActive is a bool reference the component may set. The int result is returned
        /// separately from it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015d)]
        int SerchApp([In, MarshalAs(UnmanagedType.BStr)] string myName, [In, Out] ref bool ISActive);
        /// <summary>
        /// lForm crosses as an IDispatch pointer, so the object passed must be exposable to COM
        /// through IDispatch. Because it is a reference, the component may replace it.
        /// </summary>
        [DispId(0x60030177), MethodImpl(MethodImplOptions.InternalCall)]
        void LockMouse([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lForm);
        /// <summary>
        /// Takes no arguments.
        /// </summary>
        [DispId(0x60030178), MethodImpl(MethodImplOptions.InternalCall)]
        void UnlockMouse();
        /// <summary>
        /// Flag is a short passed by value, Srv is required, and Value is an optional reference.
        /// </summary>
        [DispId(0x60030189), MethodImpl(MethodImplOptions.InternalCall)]
        bool Ext_Process_Flag([In] short Flag, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// Value goes in by value, followed by Ind, Srv and an optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030192)]
        void WriteEnabledCnfDSP([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Code is input-only here, with the same tail as WriteEnabledCnfDSP.
        /// </summary>
        [DispId(0x60030193), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPSetting([In, MarshalAs(UnmanagedType.BStr)] string Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Cmd goes in by value. Id and Srv are required references, and Value is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003019c)]
        void MultimediaPlayer([In, MarshalAs(UnmanagedType.BStr)] string Cmd, [In, Out] ref short Id, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// key goes in by value, and the four string references are required. The result is a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003019e)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IntSyswin([In] short key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// CounterIn1, CounterIn2 and CounterIn3 have identical Ind and Srv signatures and are told
        /// apart only by DispId and slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301a8)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn1([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Has the same shape as CounterIn1.
        /// </summary>
        [DispId(0x600301a9), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn2([In] short Ind, [In, Out] ref short Srv);
        [DispId(0x600301aa), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn3([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Takes the same arguments as the CounterIn members but returns nothing.
        /// </summary>
        [DispId(0x600301ab), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadCounter([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Parameterless, returning a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301ac)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ObjVersion();
        /// <summary>
        /// Value falls back to the empty string when left off, through DefaultParameterValue, while
        /// Code has no declared default. NumReg, Ind and Srv are required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301bb)]
        int DTHP([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short NumReg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Address is a short passed by value. The component's result is marshaled back as a Flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301bc)]
        Flag HP_ReadIO([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Value defaults to "*" when left off. Registry is input-only, and Root, key, Section and
        /// nameValue are required references.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301c6)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string XML([In, MarshalAs(UnmanagedType.BStr)] string Registry, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Root, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Section, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In, Out, Optional, DefaultParameterValue("*"), MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// Buffer is an int passed by value, and the result is a float.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301d9)]
        float BufferCount([In] int Buffer, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Pause is an ordinary optional value parameter defaulting to 10, so CallFilter() passes
        /// 10. It is not a reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301db)]
        void CallFilter([In] int Pause = 10);
        /// <summary>
        /// Index goes in by value, followed by Ind, Srv and an optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301e6)]
        void ReadDaikinMode([In] short Index, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Command is an int passed by value, and Value is a required string reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f1)]
        void HP_ReadConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Has the HP_ReadConfiguration layout with a required Pwr added.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f2)]
        void HP_WriteConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// DayWeek goes in by value. Master, Node, Ind and Srv are references.
        /// </summary>
        [DispId(0x600301f3), MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadChrono([In] short DayWeek, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// All fifteen parameters are required. Hour1 to Hour8 are eight consecutive short
        /// references, so a misplaced argument compiles and lands in the wrong slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f4)]
        void HP_WriteChrono([In] short Master, [In, Out] ref short Node, [In, Out] ref short Group, [In, Out] ref short Hour1, [In, Out] ref short Hour2, [In, Out] ref short Hour3, [In, Out] ref short Hour4, [In, Out] ref short Hour5, [In, Out] ref short Hour6, [In, Out] ref short Hour7, [In, Out] ref short Hour8, [In, Out] ref short DayWeek, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// IS_Slave is a bool reference and crosses as a COM boolean. Pwr is required here.
        /// </summary>
        [DispId(0x600301f5), MethodImpl(MethodImplOptions.InternalCall)]
        void ResetOneInputIO([In] short Num_Inp, [In, Out] ref short MasterIO, [In, Out] ref short SlaveIO, [In, Out] ref bool IS_Slave, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Mode is a byte. Attended is an optional bool with no declared default, and Pwr defaults
        /// to the empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030200)]
        void DMX_SetValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Value, [In, Out] ref short Delay1, [In, Out] ref short Delay2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool Attended, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Uses the DMX_SetValue key arguments without Value, delays or Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030201)]
        void DMX_ReadValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Has the same shape as DMX_ReadValue.
        /// </summary>
        [DispId(0x60030202), MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_ReadDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Value is a byte reference here, unlike the short Value in DMX_SetValue, so values above
        /// 255 cannot be passed.
        /// </summary>
        [DispId(0x60030203), MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_WriteDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref byte Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Takes only Ind and Srv besides the optional Pwr, which defaults to empty.
        /// </summary>
        [DispId(0x60030204), MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_Reset([In] short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind is an int reference here rather than a short, and Data is a required string
        /// reference.
        /// </summary>
        [DispId(0x6003020f), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Uses the same layout as WriteValue.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030210)]
        void ReadValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Takes an int and returns a Flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030211)]
        Flag WordDecode([In] int WordValue);
        /// <summary>
        /// Master defaults to 5 when left off, and Pwr has no declared default.
        /// </summary>
        [DispId(0x6003021c), MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_Phone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, Optional, DefaultParameterValue((short) 5)] ref short Master, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// MasterHP is a bool here, whereas CheckPhone, ReadPhone and DeleteAllPhone take it as a
        /// short defaulting to 0.
        /// </summary>
        [DispId(0x6003021d), MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteGsmLog([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref bool MasterHP);
        /// <summary>
        /// NumLog defaults to 0xffff, which is 65535, when left off.
        /// </summary>
        [DispId(0x6003021e), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadGsmLog([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref bool MasterHP, [In, Out, Optional, DefaultParameterValue(0xffff)] ref int NumLog);
        /// <summary>
        /// Ind is an int reference, and MasterHP is an optional short defaulting to 0.
        /// </summary>
        [DispId(0x6003021f), MethodImpl(MethodImplOptions.InternalCall)]
        void CheckPhone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue((short) 0)] ref short MasterHP);
        /// <summary>
        /// Ind is an int passed by value, and MasterHP defaults to 0.
        /// </summary>
        [DispId(0x60030220), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadPhone([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue((short) 0)] ref short MasterHP);
        /// <summary>
        /// Has the same shape as ReadPhone.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030221)]
        void DeleteAllPhone([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue((short) 0)] ref short MasterHP);
        /// <summary>
        /// MyMonth is an optional byte, and MyYear and RootData are optional strings, none with a
        /// declared default.
        /// </summary>
        [DispId(0x60030222), MethodImpl(MethodImplOptions.InternalCall)]
        void Log_Show([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [In, Out, Optional] ref byte MyMonth, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string MyYear, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string RootData);
        /// <summary>
        /// Has the Send_SMS layout with an Ind reference inserted before Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003022a)]
        void Send_SMS_HP([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Takes an int and returns an int.
        /// </summary>
        [DispId(0x60030235), MethodImpl(MethodImplOptions.InternalCall)]
        int WordToInteger([In] int Valore);
        /// <summary>
        /// Has the same int-in, int-out shape as WordToInteger.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030236)]
        int IntegertoWord([In] int Value);
        /// <summary>
        /// Has the Enabled_Phone layout with TimeFrame inserted after Activity. Master still
        /// defaults to 5.
        /// </summary>
        [DispId(0x60030241), MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_PhonePass([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref short TimeFrame, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, Optional, DefaultParameterValue((short) 5)] ref short Master, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// NBand is a short passed by value, Ind is an int reference, and Pwr defaults to empty.
        /// </summary>
        [DispId(0x6003024c), MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Band([In] short NBand, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Uses the same layout as Set_Fasce.
        /// </summary>
        [DispId(0x6003024d), MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Band([In] short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out] ref short Address, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Master goes in by value. Line, Ballast, Value, Ind and Srv are required short
        /// references, and Pwr defaults to empty.
        /// </summary>
        [DispId(0x60030258), MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_OnOff_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Has the DALI_OnOff_Ballast layout with Group in place of Ballast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030259)]
        void DALI_OnOff_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// level and Fade are byte references, each limited to 0 through 255.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025a)]
        void DALI_Dimmer_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Has the DALI_Dimmer_Ballast layout with Group in place of Ballast.
        /// </summary>
        [DispId(0x6003025b), MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// SceneL1 and SceneL2 are System.Array references, so the component may replace either
        /// array.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025c)]
        void DALI_Go_To_Scene([In] short Master, [In, Out] ref Array SceneL1, [In, Out] ref Array SceneL2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind goes in by value and Srv by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025d)]
        void HP_ReadStatusDALI([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// All five parameters are references and the result is a BSTR. Cmd is an int here, while
        /// SendFillPacked takes Cmd as a short.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60030270), MethodImpl(MethodImplOptions.InternalCall)]
        string FillPacket([In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref bool PacWrite, [In, Out] ref int Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd);
        /// <summary>
        /// Value is an int reference, and Pwr defaults to empty.
        /// </summary>
        [DispId(0x6003027b), MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// The read form of Set_Digital_AV, without Value or Pwr.
        /// </summary>
        [DispId(0x6003027c), MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Command is a short reference placed before the int Value.
        /// </summary>
        [DispId(0x6003027d), MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// The read form of Set_Analog_AV, without Value or Pwr.
        /// </summary>
        [DispId(0x6003027e), MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Scenery is a short reference, and Pwr defaults to empty.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027f)]
        void Set_Scenery_AV([In] short Master, [In, Out] ref short Scenery, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// IR_Command is a System.Array reference, and Pwr defaults to empty.
        /// </summary>
        [DispId(0x60030280), MethodImpl(MethodImplOptions.InternalCall)]
        void IR_Command_AV([In] short Master, [In, Out] ref Array IR_Command, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Master goes in by value, followed by Ind, Srv and an optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003028b)]
        void Reset_AV([In] short Master, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Returns an int. Master, Node and Srv are references the component may update.
        /// </summary>
        [DispId(0x6003029b), MethodImpl(MethodImplOptions.InternalCall)]
        int VirtualCpu_Address([In] short CPU_Address, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Srv);
        /// <summary>
        /// Value is an input-only optional string defaulting to empty, unlike most optionals here,
        /// which are references. Code is an optional reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003029e)]
        bool StandbySvr([In, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        /// <summary>
        /// Ind goes in by value and Srv by reference.
        /// </summary>
        [DispId(0x600302a9), MethodImpl(MethodImplOptions.InternalCall)]
        void Status([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Register is an int passed by value. Bit is a byte reference and Value a bool reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302b9)]
        int WriteBit([In] int Register, [In, Out] ref byte Bit, [In, Out] ref bool Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Pwr falls back to its declared default string when left off. SendWrite is a bool
        /// reference in the position where FillPacket has PacWrite.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302c7)]
        void SendFillPacked([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out] ref short Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In, Out] ref bool SendWrite, [In, Out, Optional, DefaultParameterValue("<password>"), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Master goes in by value. Node, Ind and Srv are references, and Pwr defaults to empty.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302d2)]
        void SendEnabled([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Attachment defaults to the empty string, and Pwr follows it with no declared default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302e4)]
        void Service_Email([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Subject, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Attachment, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// NBand is a reference here, unlike the by-value NBand in Read_Band.
        /// </summary>
        [DispId(0x600302ef), MethodImpl(MethodImplOptions.InternalCall)]
        void Read_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Start and stop times are split into four required string references for hour and minute.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302f0)]
        void Set_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
    }
}
