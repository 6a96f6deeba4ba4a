/*
 * Declares the managed view of an existing COM automation interface, so .NET code can call an
 * external component through a runtime-callable wrapper; no member has a managed body. Strings
 * cross the boundary as BSTRs, object results as VARIANTs, Array arguments as SAFEARRAYs and bool
 * values as VARIANT_BOOL, following the default COM interop rules. Most methods take one input by
 * value followed by [In, Out] ref arguments that are copied in and back out. Callers therefore
 * read results both from the return value and from the variables they passed. The declaration
 * order, signatures and dispatch ids have to keep matching the component's type library.
 */
namespace Drive_Xcomm
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with this Guid makes the runtime treat the interface as the COM interface with
    /// that IID. A cast from a COM object to this type triggers a QueryInterface for the Guid, so a
    /// changed Guid makes the casts fail unless the component also answers to the new IID. With no
    /// InterfaceType attribute the interface counts as dual, and calls bind through vtable slots in
    /// declaration order after the IDispatch methods. Inserting, removing or reordering members
    /// shifts those slots, and calls then reach a different native method.
    /// </summary>
    [Guid("2ABE0078-0242-4FCF-A309-FE9EAE98B9BA"), ComImport, TypeLibType((short) 0x10)]
    public interface XComm___v14
    {
        /// <summary>
        /// The getter and setter share one DispId, as COM property accessors do, and they sit in
        /// the vtable in the order written here. Reads and writes go straight to the component;
        /// nothing is cached on the managed side.
        /// </summary>
        [DispId(0x68030000)]
        bool DisabledServer { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] [param: In] set; }

        /// <summary>
        /// NCard is copied in only, while the other arguments are [In, Out] ref and may come back
        /// changed. Pwr and Delay are optional. For COM imports, C# lets a caller leave them out
        /// and drop the ref keyword; it then passes the type's default in temporaries, and whatever
        /// the component writes into those is discarded.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030006)]
        void Enabled_Card([In] int NCard, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref short Delay);
        /// <summary>
        /// VAddress is a by-value int here. ReadNumTransAux takes it as a short, so an int variable
        /// needs an explicit cast there, and a value such as 40000 does not fit in that narrower
        /// type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030007)]
        void ReadCard([In] int VAddress, [In, Out] ref short Svr, [In, Out, Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Takes no arguments and returns a bool converted from VARIANT_BOOL, so any state it
        /// relies on lives inside the component and not in the caller.
        /// </summary>
        [DispId(0x60030008), MethodImpl(MethodImplOptions.InternalCall)]
        bool ConnectSRV();
        /// <summary>
        /// Has the same shape as ConnectSRV but its own DispId and vtable slot; swapping the two
        /// declarations would swap which native entry each name reaches.
        /// </summary>
        [DispId(0x60030009), MethodImpl(MethodImplOptions.InternalCall)]
        bool ConnectWS();
        /// <summary>
        /// PhoneNumber goes in by value, but Msg, Srv and Pwr are required ref arguments. Callers
        /// pass assignable variables, or plain values that C# copies into temporaries for COM
        /// imports.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000f)]
        void Send_SMS([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Uses the same parameter layout as Send_SMS and Send_Fax. The three differ only in their
        /// first string and in the native entry they reach.
        /// </summary>
        [DispId(0x60030010), MethodImpl(MethodImplOptions.InternalCall)]
        void Send_E_Mail([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Msg is [In, Out], so after the call the caller's variable may hold a new string built
        /// from the BSTR the component returned. Keep a separate copy if the original text is still
        /// needed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030011)]
        void Send_Fax([In, MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// The object result is marshalled from a VARIANT, so its runtime type depends on what the
        /// component stores in it. It can be a boxed number, a string, or null for an empty
        /// VARIANT, so check the type before casting.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030017)][return: MarshalAs(UnmanagedType.Struct)]
        object LocalVoice([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out, Optional] ref short Voice);
        /// <summary>
        /// Has the same signature and VARIANT result as LocalVoice. Voice is an optional ref short;
        /// a C# caller that omits it passes the type's default value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030018)][return: MarshalAs(UnmanagedType.Struct)]
        object VoiceOnTheNet([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out, Optional] ref short Voice);
        /// <summary>
        /// Port is a ref int, while most numeric arguments in this interface are short, so a value
        /// such as 50000 fits here without wrapping. Srv stays optional only for this method's
        /// numeric arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001f)][return: MarshalAs(UnmanagedType.Struct)]
        object WriteSocket([In, MarshalAs(UnmanagedType.BStr)] string IP, [In, Out] ref int Port, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// One BSTR goes in by value and a new BSTR comes back. The marshaller turns the result
        /// into a managed string and frees the native copy, and a null BSTR arrives as null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030026)][return: MarshalAs(UnmanagedType.BStr)]
        string SendPassword([In, MarshalAs(UnmanagedType.BStr)] string Pass);
        /// <summary>
        /// Srv is a ref short here, but ReadLogCard and DeleteAllMemoryAux take a ref int under the
        /// same name. A ref argument must match its type exactly, so one variable cannot be shared
        /// across these calls.
        /// </summary>
        [DispId(0x6003002d), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadNumTransAux([In] short VAddress, [In, Out] ref short Srv);
        /// <summary>
        /// Returns nothing, so any result the component reports has to come back through the ref
        /// int Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002e)]
        void ReadLogCard([In] int VAddress, [In, Out] ref int Srv);
        /// <summary>
        /// Pwr is required here, unlike the optional Pwr in ReadCard and Enabled_Card.
        /// </summary>
        [DispId(0x6003002f), MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteAllMemoryAux([In] int VAddress, [In, Out] ref int Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Being a method and not a property, it crosses the COM boundary on each call and returns
        /// a fresh 16-bit value each time.
        /// </summary>
        [DispId(0x60030037), MethodImpl(MethodImplOptions.InternalCall)]
        short MaxSrv();
        /// <summary>
        /// A loop such as for (short i = 0; i &lt; x.MaxPlc(); i++) calls the component once per
        /// pass, because nothing in this interface caches the value.
        /// </summary>
        [DispId(0x60030038), MethodImpl(MethodImplOptions.InternalCall)]
        short MaxPlc();
        /// <summary>
        /// Ind is passed by value and Srv by ref, so only Srv and the int result can carry data
        /// back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030039)]
        int PlcType([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Ends with an optional bool and two optional strings. A bool crosses as VARIANT_BOOL, so
        /// true reaches the component as -1 and not 1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003a)]
        int DT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool ShortDt, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Address is a by-value short here, while DT and LDT take a string Address, so the two
        /// groups cannot share an address variable. The string result is a converted BSTR.
        /// </summary>
        [DispId(0x6003003b), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]
        string WK0([In] short Address, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// The bool result comes from a VARIANT_BOOL, and Ind and Srv are both ref, so either may
        /// be rewritten by the component.
        /// </summary>
        [DispId(0x6003003e), MethodImpl(MethodImplOptions.InternalCall)]
        bool PLC_IN([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Has the same signature as PLC_IN with a separate DispId and slot, so the two are
        /// distinguished only by which declaration is called.
        /// </summary>
        [DispId(0x6003003f), MethodImpl(MethodImplOptions.InternalCall)]
        bool PLC_OUT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Value and Code are optional ref strings. When a caller leaves them out, whatever the
        /// component writes back into them is lost with the temporaries.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030042)]
        bool WR([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Takes the same arguments as WR but returns an int instead of a bool, so swapping the two
        /// calls also changes how the result must be read.
        /// </summary>
        [DispId(0x60030043), MethodImpl(MethodImplOptions.InternalCall)]
        int SV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Takes only the string Address plus the ref Ind and Srv, with no optional Value or Code,
        /// unlike SV.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030044)]
        int EV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Unlike WK0, there is no Srv argument; the short Address and the two optional strings are
        /// all that reach the component.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030045)][return: MarshalAs(UnmanagedType.BStr)]
        string WK1([In] short Address, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Has the base three-argument shape with a string Address and a bool result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030046)]
        bool MX([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Matches MX plus the optional Value and Code ref strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030047)]
        bool MY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Address is a by-value short here, as in WK0, and not a string as in MX.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030048)]
        bool IH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Matches IH plus the optional Value and Code ref strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030049)]
        bool OH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Has the same signature as WR and MY with its own dispatch entry.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004c)]
        bool WL([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Repeats DT's parameter list, including the optional ShortDt, with its own DispId. The
        /// vtable slot, not the name, decides which native method runs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004d)]
        int LDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool ShortDt, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Ind is by value and Srv by ref here, while WR and similar members take both by ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004e)]
        bool K0([In] short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Matches K0 without the Srv argument.
        /// </summary>
        [DispId(0x6003004f), MethodImpl(MethodImplOptions.InternalCall)]
        bool K1([In] short Ind, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Point is the only required argument; the BSTR result is converted to a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003005f)][return: MarshalAs(UnmanagedType.BStr)]
        string DataPoint([In, MarshalAs(UnmanagedType.BStr)] string Point, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// One string in and one string out, with no ref arguments, so the caller's variables are
        /// never changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006f)][return: MarshalAs(UnmanagedType.BStr)]
        string Send_Log([In, MarshalAs(UnmanagedType.BStr)] string Msg);
        /// <summary>
        /// A parameterless short result, read from the component on each call like MaxSrv and
        /// MaxPlc.
        /// </summary>
        [DispId(0x60030077), MethodImpl(MethodImplOptions.InternalCall)]
        short MaxEny();
        /// <summary>
        /// Ind is passed by value and Srv by ref, and the result is a converted BSTR.
        /// </summary>
        [DispId(0x60030080), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]
        string EnergyData([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Ind is a ref short here, not by value as in EnergyData, so the component may write it
        /// back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030081)][return: MarshalAs(UnmanagedType.BStr)]
        string AuxEnergy([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Both Address and the result are 16-bit shorts, and Srv is ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030082)]
        short CPU_Address([In] short Address, [In, Out] ref short Srv);
        /// <summary>
        /// level, Data and Ora are required ref strings and XData1 and XData2 are optional. The
        /// short result is separate from the strings written back through those arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003008a)]
        short Local_card([In, MarshalAs(UnmanagedType.BStr)] string Num_card, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Ora, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string XData1, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string XData2);
        /// <summary>
        /// Address is a ref short here, while WK0 and IH take it by value, so this call may change
        /// the caller's variable. Set_Band below has the same shape.
        /// </summary>
        [DispId(0x6003008b), MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Fasce([In] short Num_Fascia, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Fine, [In, Out] ref short Address, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Code is a by-value int; Data is an optional ref string that may return a value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030093)]
        void Busy([In] int Code, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Data);
        /// <summary>
        /// NameFile goes in by value here, but VideoCapture and MyVideo take it as a ref string
        /// that may come back changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030094)]
        void FrameCapture([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// TimeRecorder is a by-value short, limited to -32768 through 32767.
        /// </summary>
        [DispId(0x60030095), MethodImpl(MethodImplOptions.InternalCall)]
        void VideoCapture([In] short TimeRecorder, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// Value is a 16-bit short, so 40000 cannot be passed directly. An unchecked cast turns it
        /// into 40000 - 65536 = -25536.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030096)]
        void SetUpperLimit([In] short Value, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// The interface holds no logic, so any relation between this limit and the upper one is
        /// left to the component.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030097)]
        void SetLowerLimit([In] short Value, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// Destination is a by-value int, and NameFile is ref, so the caller's file name string may
        /// be replaced.
        /// </summary>
        [DispId(0x60030098), MethodImpl(MethodImplOptions.InternalCall)]
        void MyVideo([In] int Destination, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// Takes a 16-bit input and returns a 32-bit value. VirtualCpu_Address below takes the same
        /// input plus ref Master and Node.
        /// </summary>
        [DispId(0x6003009e), MethodImpl(MethodImplOptions.InternalCall)]
        int VirtualAddress([In] short CPU_Address, [In, Out] ref short Srv);
        /// <summary>
        /// The float result is a 32-bit single, and Process is a by-value int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300a3)]
        float TaskTime([In] int Process, [In, Out] ref short Srv);
        /// <summary>
        /// Command goes in as a BSTR and the answer comes back as a converted string; nothing is
        /// passed by ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300a4)][return: MarshalAs(UnmanagedType.BStr)]
        string SysCnf([In, MarshalAs(UnmanagedType.BStr)] string Command);
        /// <summary>
        /// Address is a by-value short, while Ind and Srv are ref; the result is a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300b1)][return: MarshalAs(UnmanagedType.BStr)]
        string MSV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Matches MSV plus the optional Value and Code ref strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300b2)][return: MarshalAs(UnmanagedType.BStr)]
        string MEV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Pwr is a required ref string here, so callers must always supply it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300ba)]
        void ResetInput([In] short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// ValueLed is by value but ValueBuzzer is ref, so only the second may come back changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300c2)]
        void SetLedPRX([In] short ValueLed, [In, Out] ref short ValueBuzzer, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Num_Inp is by value; ResetOneInputIO below extends this shape with MasterIO, SlaveIO and
        /// IS_Slave.
        /// </summary>
        [DispId(0x600300ca), MethodImpl(MethodImplOptions.InternalCall)]
        void ResetOneInput([In] short Num_Inp, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Value is a by-value string, and TimeOFF is a ref short that the component may rewrite.
        /// </summary>
        [DispId(0x600300d2), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPBuzzer([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Has the same signature as WriteDSPBuzzer and reaches a different native entry.
        /// </summary>
        [DispId(0x600300d3), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPBackLight([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Nine ref shorts follow the message. Because C# can omit ref for COM imports, literal
        /// numbers may be passed; they are copied into temporaries and their returned values are
        /// dropped.
        /// </summary>
        [DispId(0x600300d4), MethodImpl(MethodImplOptions.InternalCall)]
        void DSPWriteMsg([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out] ref short Num_Line, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Only the first line of text is by value; MsgL2 and MsgL3 are ref strings and may be
        /// replaced after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d5)]
        void DSPWrite3Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Like DSPWrite3Msg with a fourth ref line, MsgL4, placed before the shared mode and time
        /// arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d6)]
        void DSPWrite4Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind is by value, Srv by ref, and Pwr optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d7)]
        void ReadDisplay([In] short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Button is by value, and Ind, Srv and the optional Pwr are ref.
        /// </summary>
        [DispId(0x600300df), MethodImpl(MethodImplOptions.InternalCall)]
        void ResetButtonDSP([In] short Button, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Command is by value, and Value is an optional ref string that can also carry data back.
        /// </summary>
        [DispId(0x600300f0), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfAux([In, MarshalAs(UnmanagedType.BStr)] string Command, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// Has the same signature as SysCnfAux with a separate DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300f1)][return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfPlc([In, MarshalAs(UnmanagedType.BStr)] string Command, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// Takes one string and returns nothing, so failures can only surface as exceptions.
        /// </summary>
        [DispId(0x600300f2), MethodImpl(MethodImplOptions.InternalCall)]
        void ProcessName([In, MarshalAs(UnmanagedType.BStr)] string Name);
        /// <summary>
        /// WordOut is a required ref string, so the caller's variable may be replaced with what the
        /// component returns.
        /// </summary>
        [DispId(0x600300fa), MethodImpl(MethodImplOptions.InternalCall)]
        void SetAllOutput([In, Out, MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Code is a by-value int, and Value and Pwr are both optional ref strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300fb)]
        void SubCode([In] int Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Value is a by-value short, and Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300fc)]
        void ReadLogCassaforte([In] short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Mixes ref widths: CardNum, Data1 and Data2 are int, while level and Timeframes are
        /// short. Each argument needs a variable of exactly that type unless a value is passed for
        /// copying into a temporary.
        /// </summary>
        [DispId(0x60030112), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]
        string WriteCard([In] int CodeImp, [In, Out] ref int CardNum, [In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In, Out] ref short Timeframes, [In, Out, Optional] ref int Data1, [In, Out, Optional] ref int Data2);
        /// <summary>
        /// CodeB and LivB are optional and come after the optional Pwr, so a caller who wants only
        /// CodeB uses a named argument.
        /// </summary>
        [DispId(0x6003011b), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteValidCode([In] int CodeA, [In, Out] ref short LivA, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref int CodeB, [In, Out, Optional] ref short LivB);
        /// <summary>
        /// Has the longest list here: two required ref strings after Address, then Code and six
        /// optional value strings. A caller can name only the ones it needs, for example Value5: v,
        /// and only those come back into its variables.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030126)][return: MarshalAs(UnmanagedType.BStr)]
        string MDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string value3, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value4, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value5, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value6, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value7, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value8);
        /// <summary>
        /// Value is a by-value int, and Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003012f)]
        void SetOutPrx([In] int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Has the same signature as WR and WL with its own slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003013e)]
        bool WY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// A string goes in and one unsigned byte comes out, so results are limited to 0 through
        /// 255.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030147)]
        byte ByteDecode([In, MarshalAs(UnmanagedType.BStr)] string CodeByte);
        /// <summary>
        /// Value is a by-value string, and Ind, Srv and the optional Pwr are ref.
        /// </summary>
        [DispId(0x60030150), MethodImpl(MethodImplOptions.InternalCall)]
        void CommandScene([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind is by value and Srv by ref; there is no result, so data can come back only through
        /// Srv.
        /// </summary>
        [DispId(0x60030151), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDimmer([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Register is by value, while Value is a ref short that may be rewritten.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030152)]
        void WriteDimmer([In] short Register, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Has no arguments and no result. Members here are not marked PreserveSig, so a failing
        /// HRESULT from the component is thrown as a COMException or a mapped .NET exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015b)]
        void StartServer();
        /// <summary>
        /// Has the same empty signature as StartServer with a separate slot.
        /// </summary>
        [DispId(0x6003015c), MethodImpl(MethodImplOptions.InternalCall)]
        void StartWorkstation();
        /// <summary>
        /// Returns an int and also reports through the ref bool ISActive, which crosses as
        /// VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015d)]
        int SerchApp([In, MarshalAs(UnmanagedType.BStr)] string myName, [In, Out] ref bool ISActive);
        /// <summary>
        /// lForm is marshalled as an IDispatch pointer. A managed object passed here is exposed to
        /// the component through a COM callable wrapper and must be usable through IDispatch.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030177)]
        void LockMouse([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lForm);
        /// <summary>
        /// Takes no arguments; any state set by LockMouse is held inside the component.
        /// </summary>
        [DispId(0x60030178), MethodImpl(MethodImplOptions.InternalCall)]
        void UnlockMouse();
        /// <summary>
        /// Flag is a by-value short; the bool result comes from VARIANT_BOOL.
        /// </summary>
        [DispId(0x60030189), MethodImpl(MethodImplOptions.InternalCall)]
        bool Ext_Process_Flag([In] short Flag, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// Value is a by-value string, and Ind, Srv and the optional Pwr are ref.
        /// </summary>
        [DispId(0x60030192), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteEnabledCnfDSP([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Has the same shape as WriteEnabledCnfDSP, with the string named Code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030193)]
        void WriteDSPSetting([In, MarshalAs(UnmanagedType.BStr)] string Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Id is a ref short, so the component may write a value back into it; Value is optional.
        /// </summary>
        [DispId(0x6003019c), MethodImpl(MethodImplOptions.InternalCall)]
        void MultimediaPlayer([In, MarshalAs(UnmanagedType.BStr)] string Cmd, [In, Out] ref short Id, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// Four required ref strings follow key, and any of them may come back replaced, along with
        /// the string result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003019e)][return: MarshalAs(UnmanagedType.BStr)]
        string IntSyswin([In] short key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// CounterIn1, CounterIn2 and CounterIn3 share one signature and are told apart only by
        /// their slots.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301a8)][return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn1([In] short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301a9)][return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn2([In] short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301aa)][return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn3([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Same inputs as the CounterIn members but returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301ab)]
        void ReadCounter([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Takes no arguments and returns a converted BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301ac)][return: MarshalAs(UnmanagedType.BStr)]
        string ObjVersion();
        /// <summary>
        /// Value declares a default that C# substitutes when it is omitted, while Code is optional
        /// with no declared default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301bb)]
        int DTHP([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short NumReg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Returns a Flag, the same return type WordDecode uses below.
        /// </summary>
        [DispId(0x600301bc), MethodImpl(MethodImplOptions.InternalCall)]
        Flag HP_ReadIO([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Root, key, Section and nameValue are required ref strings. Value declares its own
        /// default, which C# passes when the argument is left out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301c6)][return: MarshalAs(UnmanagedType.BStr)]
        string XML([In, MarshalAs(UnmanagedType.BStr)] string Registry, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Root, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Section, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("*")] ref string Value);
        /// <summary>
        /// Buffer is a by-value int, and the result is a 32-bit float.
        /// </summary>
        [DispId(0x600301d9), MethodImpl(MethodImplOptions.InternalCall)]
        float BufferCount([In] int Buffer, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Pause = 10 is a C# default, so a call written as CallFilter() passes 10.
        /// </summary>
        [DispId(0x600301db), MethodImpl(MethodImplOptions.InternalCall)]
        void CallFilter([In] int Pause = 10);
        /// <summary>
        /// Index is by value, Ind and Srv by ref, and Pwr optional.
        /// </summary>
        [DispId(0x600301e6), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDaikinMode([In] short Index, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Value is a required ref string even on this read path, so the component can return data
        /// through it.
        /// </summary>
        [DispId(0x600301f1), MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Matches HP_ReadConfiguration but adds a required Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f2)]
        void HP_WriteConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// DayWeek is by value, and Master and Node are ref alongside Ind and Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f3)]
        void HP_ReadChrono([In] short DayWeek, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Master is by value, and the following fourteen shorts, including Hour1 through Hour8,
        /// are ref, with a required Pwr last.
        /// </summary>
        [DispId(0x600301f4), MethodImpl(MethodImplOptions.InternalCall)]
        void HP_WriteChrono([In] short Master, [In, Out] ref short Node, [In, Out] ref short Group, [In, Out] ref short Hour1, [In, Out] ref short Hour2, [In, Out] ref short Hour3, [In, Out] ref short Hour4, [In, Out] ref short Hour5, [In, Out] ref short Hour6, [In, Out] ref short Hour7, [In, Out] ref short Hour8, [In, Out] ref short DayWeek, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// IS_Slave is a ref bool crossing as VARIANT_BOOL, and MasterIO and SlaveIO are ref
        /// shorts.
        /// </summary>
        [DispId(0x600301f5), MethodImpl(MethodImplOptions.InternalCall)]
        void ResetOneInputIO([In] short Num_Inp, [In, Out] ref short MasterIO, [In, Out] ref short SlaveIO, [In, Out] ref bool IS_Slave, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Mode is a by-value byte, from 0 to 255. Attended is an optional ref bool, and Pwr
        /// declares a default used when it is omitted.
        /// </summary>
        [DispId(0x60030200), MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_SetValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Value, [In, Out] ref short Delay1, [In, Out] ref short Delay2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool Attended, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Has the same first four arguments as DMX_SetValue, without the value, delay or Pwr
        /// arguments.
        /// </summary>
        [DispId(0x60030201), MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_ReadValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Has the same signature as DMX_ReadValue with a separate slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030202)]
        void DMX_ReadDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Value is a ref byte here, while DMX_SetValue takes a ref short.
        /// </summary>
        [DispId(0x60030203), MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_WriteDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref byte Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Ind is by value, Srv by ref, and Pwr declares a default.
        /// </summary>
        [DispId(0x60030204), MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_Reset([In] short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Ind is a ref int here, not the ref short used by most members, so short variables cannot
        /// be passed by reference.
        /// </summary>
        [DispId(0x6003020f), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Has the same signature as WriteValue; Data is ref, so it can carry the value read back
        /// to the caller.
        /// </summary>
        [DispId(0x60030210), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// An int goes in by value and a Flag comes back.
        /// </summary>
        [DispId(0x60030211), MethodImpl(MethodImplOptions.InternalCall)]
        Flag WordDecode([In] int WordValue);
        /// <summary>
        /// Master declares a default of 5, so callers that omit it pass 5; VAddress is a ref int.
        /// </summary>
        [DispId(0x6003021c), MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_Phone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, Optional, DefaultParameterValue((short) 5)] ref short Master, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// MasterHP is an optional ref bool here, but CheckPhone, ReadPhone and DeleteAllPhone
        /// declare it as a ref short.
        /// </summary>
        [DispId(0x6003021d), MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteGsmLog([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr, [In, Out, Optional] ref bool MasterHP);
        /// <summary>
        /// NumLog declares a default of 0xffff, which is 65535 and fits in the int parameter.
        /// </summary>
        [DispId(0x6003021e), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadGsmLog([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr, [In, Out, Optional] ref bool MasterHP, [In, Out, Optional, DefaultParameterValue(0xffff)] ref int NumLog);
        /// <summary>
        /// MasterHP declares a default of 0, and Ind is a ref int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021f)]
        void CheckPhone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue((short) 0)] ref short MasterHP);
        /// <summary>
        /// Ind is a by-value int, and MasterHP defaults to 0 when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030220)]
        void ReadPhone([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue((short) 0)] ref short MasterHP);
        /// <summary>
        /// Has the same signature as ReadPhone with a separate slot.
        /// </summary>
        [DispId(0x60030221), MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteAllPhone([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue((short) 0)] ref short MasterHP);
        /// <summary>
        /// MyMonth is an optional ref byte, while MyYear and RootData are optional ref strings.
        /// </summary>
        [DispId(0x60030222), MethodImpl(MethodImplOptions.InternalCall)]
        void Log_Show([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [In, Out, Optional] ref byte MyMonth, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string MyYear, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string RootData);
        /// <summary>
        /// Matches Send_SMS with an added ref short Ind before Srv.
        /// </summary>
        [DispId(0x6003022a), MethodImpl(MethodImplOptions.InternalCall)]
        void Send_SMS_HP([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Both input and result are 32-bit ints.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030235)]
        int WordToInteger([In] int Valore);
        /// <summary>
        /// Has the same int-in, int-out shape as WordToInteger with its own slot.
        /// </summary>
        [DispId(0x60030236), MethodImpl(MethodImplOptions.InternalCall)]
        int IntegertoWord([In] int Value);
        /// <summary>
        /// Matches Enabled_Phone plus TimeFrame, with Master again defaulting to 5.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030241)]
        void Enabled_PhonePass([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref short TimeFrame, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, Optional, DefaultParameterValue((short) 5)] ref short Master, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind is a ref int, and Pwr declares a default.
        /// </summary>
        [DispId(0x6003024c), MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Band([In] short NBand, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Has the same shape as Set_Fasce, with StartHour and StopHour as ref strings.
        /// </summary>
        [DispId(0x6003024d), MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Band([In] short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out] ref short Address, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Master is by value, and Line, Ballast, Value, Ind and Srv are ref shorts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030258)]
        void DALI_OnOff_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Matches DALI_OnOff_Ballast with Group in place of Ballast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030259)]
        void DALI_OnOff_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// level and Fade are ref bytes, so each is limited to 0 through 255.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025a)]
        void DALI_Dimmer_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Matches DALI_Dimmer_Ballast with Group in place of Ballast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025b)]
        void DALI_Dimmer_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// SceneL1 and SceneL2 are marshalled as SAFEARRAYs, and being ref they may come back as
        /// different arrays. The element type has to be one the component accepts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025c)]
        void DALI_Go_To_Scene([In] short Master, [In, Out] ref Array SceneL1, [In, Out] ref Array SceneL2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Ind is by value and Srv by ref, and there is no result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025d)]
        void HP_ReadStatusDALI([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// All five arguments are ref, so each may be rewritten as well as the string result
        /// returned.
        /// </summary>
        [DispId(0x60030270), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]
        string FillPacket([In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref bool PacWrite, [In, Out] ref int Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd);
        /// <summary>
        /// Value is a ref int, wider than the shorts around it.
        /// </summary>
        [DispId(0x6003027b), MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Has the read counterpart's shape, with no Value or Pwr.
        /// </summary>
        [DispId(0x6003027c), MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Command is a ref short and Value a ref int.
        /// </summary>
        [DispId(0x6003027d), MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Matches Set_Analog_AV without Value and Pwr.
        /// </summary>
        [DispId(0x6003027e), MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Scenery is a ref short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027f)]
        void Set_Scenery_AV([In] short Master, [In, Out] ref short Scenery, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// IR_Command is a ref SAFEARRAY, like the scene arrays in DALI_Go_To_Scene.
        /// </summary>
        [DispId(0x60030280), MethodImpl(MethodImplOptions.InternalCall)]
        void IR_Command_AV([In] short Master, [In, Out] ref Array IR_Command, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Master is by value, and Pwr declares a default.
        /// </summary>
        [DispId(0x6003028b), MethodImpl(MethodImplOptions.InternalCall)]
        void Reset_AV([In] short Master, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Takes a short and returns an int, as VirtualAddress does, with Master and Node added as
        /// ref shorts.
        /// </summary>
        [DispId(0x6003029b), MethodImpl(MethodImplOptions.InternalCall)]
        int VirtualCpu_Address([In] short CPU_Address, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Srv);
        /// <summary>
        /// Value is optional yet passed by value with a declared default, while Code is an optional
        /// ref string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003029e)]
        bool StandbySvr([In, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Ind is by value and Srv by ref, and there is no result.
        /// </summary>
        [DispId(0x600302a9), MethodImpl(MethodImplOptions.InternalCall)]
        void Status([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Bit is a ref byte and Value a ref bool; the int result is separate from what comes back
        /// through them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302b9)]
        int WriteBit([In] int Register, [In, Out] ref byte Bit, [In, Out] ref bool Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Cmd is a ref short here but a ref int in FillPacket. Pwr declares its own default, which
        /// is passed when the argument is omitted.
        /// </summary>
        [DispId(0x600302c7), MethodImpl(MethodImplOptions.InternalCall)]
        void SendFillPacked([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out] ref short Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In, Out] ref bool SendWrite, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("pippo")] ref string Pwr);
        /// <summary>
        /// Master is by value, and Pwr declares a default.
        /// </summary>
        [DispId(0x600302d2), MethodImpl(MethodImplOptions.InternalCall)]
        void SendEnabled([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Attachment declares a default, while Pwr is optional with none; Subject and Msg are
        /// required ref strings.
        /// </summary>
        [DispId(0x600302e4), MethodImpl(MethodImplOptions.InternalCall)]
        void Service_Email([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Subject, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Attachment, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// NBand is a ref short here, while Read_Band takes it by value.
        /// </summary>
        [DispId(0x600302ef), MethodImpl(MethodImplOptions.InternalCall)]
        void Read_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Start and stop times are split into four ref strings for hour and minute, unlike
        /// Set_Band's two.
        /// </summary>
        [DispId(0x600302f0), MethodImpl(MethodImplOptions.InternalCall)]
        void Set_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
    }
}
