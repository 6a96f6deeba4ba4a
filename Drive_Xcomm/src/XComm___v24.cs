/*
 * Binds managed code to an existing COM object; the runtime supplies no implementation of its own.
 * A caller casts a COM object it obtained elsewhere to this interface, and each call is then
 * marshaled across the COM boundary. Strings travel as BSTRs, `object` results as VARIANTs and
 * `bool` values as VARIANT_BOOL. Every ref parameter is marked In and Out, so the COM object reads
 * it and may write a new value back into the caller's variable. Because a ComImport interface
 * defaults to dual, early-bound calls use vtable slots in declaration order and late-bound calls
 * use the DispIds, so both must match the COM side. The interface holds no state; anything shared,
 * such as the DisabledServer flag, lives in the COM object.
 */
namespace Drive_Xcomm {
    using System;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// Casting a COM object to this interface makes the runtime call QueryInterface with the Guid
    /// below, and the cast throws InvalidCastException if the object does not answer to that
    /// identifier, so the Guid must stay exactly as it is. FHidden only hides the interface from
    /// type library browsers and has no effect at call time. Reordering, inserting or deleting
    /// members shifts every later vtable slot, and early-bound calls then reach the wrong method.
    /// </summary>
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [Guid("71586694-A858-4F88-9C59-2132792E0A43")]
    public interface XComm___v24 {
        
        /// <summary>
        /// The property and both accessors share one DispId because IDispatch pairs a get and a set
        /// under a single id and tells them apart by the invoke flag. The value crosses as a
        /// VARIANT_BOOL, not as a one-byte bool.
        /// </summary>
        [DispId(1745027072)]
        bool DisabledServer {
            [DispId(1745027072)]
            get;
            // The setter's value is marked In only, so the COM object receives it and nothing is
            // copied back to the caller.
            [DispId(1745027072)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// NCard is the only by-value input. Activity, VAddress, Svr and the optional Pwr and Delay
        /// go by reference, so afterwards the caller's variables hold whatever the COM object left
        /// in them. Pwr and Delay are marked Optional, so C# callers may leave them out.
        /// </summary>
        [DispId(1610809350)]
        void Enabled_Card([In()] int NCard, [In()] [Out()] ref short Activity, [In()] [Out()] ref int VAddress, [In()] [Out()] ref short Svr, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Optional()] [In()] [Out()] ref short Delay);
        
        /// <summary>
        /// VAddress is a 32-bit int here, the same type as Enabled_Card's ref VAddress, so a value
        /// read back from that call can be passed in without narrowing. The method returns void, so
        /// any result comes back only through Svr and Pwr.
        /// </summary>
        [DispId(1610809351)]
        void ReadCard([In()] int VAddress, [In()] [Out()] ref short Svr, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// ConnectSRV and ConnectWS below take no arguments and report only through their bool
        /// result. A failing HRESULT is raised as a COMException instead, so callers have to handle
        /// both a false return and an exception.
        /// </summary>
        [DispId(1610809352)]
        bool ConnectSRV();
        
        [DispId(1610809353)]
        bool ConnectWS();
        
        /// <summary>
        /// The phone number goes by value, while Msg, Srv and Pwr go by reference. For an In/Out
        /// ref string the marshaler rebuilds the caller's variable from the returned BSTR, so Msg
        /// and Pwr can hold different text after the call.
        /// </summary>
        [DispId(1610809359)]
        void Send_SMS([In()] [MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Has the same parameter layout as Send_SMS and Send_Fax, with an address in place of the
        /// number. All three can therefore be driven by one helper that takes the destination
        /// string.
        /// </summary>
        [DispId(1610809360)]
        void Send_E_Mail([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809361)]
        void Send_Fax([In()] [MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// The result is marshaled as a VARIANT into `object`, so its managed type is whatever the
        /// COM object stored: a boxed number, a string, or null for an empty VARIANT. Test the type
        /// before casting. Voice is an optional ref short.
        /// </summary>
        [DispId(1610809367)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object LocalVoice([In()] [MarshalAs(UnmanagedType.BStr)] string Msg, [Optional()] [In()] [Out()] ref short Voice);
        
        /// <summary>
        /// Has the same shape as LocalVoice, and its VARIANT result needs the same type check
        /// before use.
        /// </summary>
        [DispId(1610809368)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object VoiceOnTheNet([In()] [MarshalAs(UnmanagedType.BStr)] string Msg, [Optional()] [In()] [Out()] ref short Voice);
        
        /// <summary>
        /// Port is a ref int, so a value such as 50000 fits unchanged; the short parameters used
        /// elsewhere would overflow above 32767. IP and Msg are BSTRs, and the result is again a
        /// VARIANT-typed object.
        /// </summary>
        [DispId(1610809375)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object WriteSocket([In()] [MarshalAs(UnmanagedType.BStr)] string IP, [In()] [Out()] ref int Port, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [Optional()] [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Pass goes by value, and the returned BSTR becomes a new managed string. A null BSTR
        /// arrives as null, so a caller cannot assume a non-null result.
        /// </summary>
        [DispId(1610809382)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SendPassword([In()] [MarshalAs(UnmanagedType.BStr)] string Pass);
        
        /// <summary>
        /// VAddress here is a 16-bit short, unlike the int VAddress of ReadLogCard and
        /// DeleteAllMemoryAux below. An int address such as 40000 must be narrowed to fit, and a
        /// checked cast of that value throws OverflowException.
        /// </summary>
        [DispId(1610809389)]
        void ReadNumTransAux([In()] short VAddress, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Srv is a ref int here, while ReadNumTransAux uses ref short. C# requires the exact type
        /// for a ref argument, so callers need a separate int variable.
        /// </summary>
        [DispId(1610809390)]
        void ReadLogCard([In()] int VAddress, [In()] [Out()] ref int Srv);
        
        /// <summary>
        /// Pwr is required here, not Optional, so a C# caller must supply a string argument even
        /// when it has nothing to send.
        /// </summary>
        [DispId(1610809391)]
        void DeleteAllMemoryAux([In()] int VAddress, [In()] [Out()] ref int Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// MaxSrv, MaxPlc and MaxEny return a short directly, with no arguments, so no variables
        /// need to be prepared. The value has a 16-bit range of -32768 to 32767.
        /// </summary>
        [DispId(1610809399)]
        short MaxSrv();
        
        [DispId(1610809400)]
        short MaxPlc();
        
        /// <summary>
        /// Ind goes in by value and only Srv can come back changed; the int result is returned
        /// directly.
        /// </summary>
        [DispId(1610809401)]
        int PlcType([In()] short Ind, [In()] [Out()] ref short Srv);
        
        [DispId(1610809402)]
        int DT([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] ref bool ShortDt, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address is a short passed by value, unlike the string addresses of the surrounding
        /// calls, and the result is a BSTR. Value and Code are optional ref strings. WK1 further
        /// down has the same form without Srv.
        /// </summary>
        [DispId(1610809403)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK0([In()] short Address, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// PLC_IN and PLC_OUT have identical signatures, so the same argument variables can be
        /// passed to either; only their DispIds and vtable slots differ.
        /// </summary>
        [DispId(1610809406)]
        bool PLC_IN([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        [DispId(1610809407)]
        bool PLC_OUT([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        [DispId(1610809410)]
        bool WR([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        [DispId(1610809411)]
        int SV([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        [DispId(1610809412)]
        int EV([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        [DispId(1610809413)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK1([In()] short Address, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        [DispId(1610809414)]
        bool MX([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        [DispId(1610809415)]
        bool MY([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        [DispId(1610809416)]
        bool IH([In()] short Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        [DispId(1610809417)]
        bool OH([In()] short Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        [DispId(1610809420)]
        bool WL([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// ShortDt is an optional ref bool, marshaled as a VARIANT_BOOL, and may come back changed.
        /// </summary>
        [DispId(1610809421)]
        int LDT([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] ref bool ShortDt, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        [DispId(1610809422)]
        bool K0([In()] short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        [DispId(1610809423)]
        bool K1([In()] short Ind, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Point is the only required argument. Value and Code are optional, so a call can pass one
        /// string and read the BSTR result alone.
        /// </summary>
        [DispId(1610809439)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DataPoint([In()] [MarshalAs(UnmanagedType.BStr)] string Point, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Takes Msg by value, so nothing the COM object does to it returns to the caller; the only
        /// output is the BSTR result.
        /// </summary>
        [DispId(1610809455)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string Send_Log([In()] [MarshalAs(UnmanagedType.BStr)] string Msg);
        
        [DispId(1610809463)]
        short MaxEny();
        
        [DispId(1610809472)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EnergyData([In()] short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Value is a BSTR passed by value, not a number, so numeric data must be formatted as text
        /// before the call.
        /// </summary>
        [DispId(1610809473)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string AuxEnergy([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Returns a short, while VirtualAddress further down returns an int. A value taken from
        /// the int form and passed back into a short parameter must lie within -32768 to 32767.
        /// </summary>
        [DispId(1610809474)]
        short CPU_Address([In()] short Address, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Returns a short directly and passes level, Data and Ora by reference as strings, so any
        /// of them may be rewritten. XData1 and XData2 are optional and come last.
        /// </summary>
        [DispId(1610809482)]
        short Local_card([In()] [MarshalAs(UnmanagedType.BStr)] string Num_card, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string level, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Data, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Ora, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string XData1, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string XData2);
        
        /// <summary>
        /// Set_Band further down has the same parameter layout, with StartHour and StopHour in the
        /// places of Inizio and Fine.
        /// </summary>
        [DispId(1610809483)]
        void Set_Fasce([In()] short Num_Fascia, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Fine, [In()] [Out()] ref short Address, [In()] [Out()] ref short Svr, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Code is a 32-bit int passed by value. Data is optional and may be left out.
        /// </summary>
        [DispId(1610809491)]
        void Busy([In()] int Code, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Data);
        
        [DispId(1610809492)]
        void FrameCapture([In()] [MarshalAs(UnmanagedType.BStr)] string NameFile, [Optional()] [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// TimeRecorder is a 16-bit short by value. NameFile is a ref string, so the file name the
        /// caller holds may be replaced on return.
        /// </summary>
        [DispId(1610809493)]
        void VideoCapture([In()] short TimeRecorder, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string NameFile, [Optional()] [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// SetUpperLimit and SetLowerLimit each take a short Value by value. Nothing in these
        /// signatures enforces any ordering between the two limits, so any relation the COM object
        /// expects is up to the caller.
        /// </summary>
        [DispId(1610809494)]
        void SetUpperLimit([In()] short Value, [Optional()] [In()] [Out()] ref short Srv);
        
        [DispId(1610809495)]
        void SetLowerLimit([In()] short Value, [Optional()] [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Destination is a 32-bit int by value, while TimeRecorder in VideoCapture is a short.
        /// </summary>
        [DispId(1610809496)]
        void MyVideo([In()] int Destination, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string NameFile, [Optional()] [In()] [Out()] ref short Srv);
        
        [DispId(1610809502)]
        int VirtualAddress([In()] short CPU_Address, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// The result is a 32-bit float with about seven significant digits, so large or highly
        /// precise values come back rounded.
        /// </summary>
        [DispId(1610809507)]
        float TaskTime([In()] int Process, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// SysCnf, SysCnfAux and SysCnfPlc all take a Command string by value and return a BSTR.
        /// Only the last two accept an optional ref Value.
        /// </summary>
        [DispId(1610809508)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnf([In()] [MarshalAs(UnmanagedType.BStr)] string Command);
        
        /// <summary>
        /// MSV and MEV take a short Address by value, unlike the string addresses of most PLC-style
        /// calls here, and return a BSTR.
        /// </summary>
        [DispId(1610809521)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MSV([In()] short Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        [DispId(1610809522)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MEV([In()] short Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Pwr is required here, so a string must always be passed.
        /// </summary>
        [DispId(1610809530)]
        void ResetInput([In()] short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// ValueLed goes by value, but ValueBuzzer is a ref short that may be changed along with
        /// Ind and Srv.
        /// </summary>
        [DispId(1610809538)]
        void SetLedPRX([In()] short ValueLed, [In()] [Out()] ref short ValueBuzzer, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// ResetOneInputIO further down extends this layout with MasterIO, SlaveIO and IS_Slave
        /// between Num_Inp and Ind.
        /// </summary>
        [DispId(1610809546)]
        void ResetOneInput([In()] short Num_Inp, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// WriteDSPBuzzer and WriteDSPBackLight share this exact layout, with Value as a string
        /// rather than a number.
        /// </summary>
        [DispId(1610809554)]
        void WriteDSPBuzzer([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] ref short TimeOFF, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809555)]
        void WriteDSPBackLight([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] ref short TimeOFF, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Every parameter after Msg is a ref short, apart from the optional Pwr. C# lets callers
        /// of a ComImport interface drop the ref keyword and pass literals: the compiler copies
        /// them into temporaries, and anything written back is discarded. Keep real variables where
        /// the returned values matter.
        /// </summary>
        [DispId(1610809556)]
        void DSPWriteMsg([In()] [MarshalAs(UnmanagedType.BStr)] string Msg, [In()] [Out()] ref short Num_Line, [In()] [Out()] ref short LineMode, [In()] [Out()] ref short BuzzMode, [In()] [Out()] ref short BuzzTime, [In()] [Out()] ref short LedMode, [In()] [Out()] ref short LedTime, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// MsgL1 goes by value, while the later lines go by reference. DSPWrite4Msg below adds
        /// MsgL4 and otherwise keeps the same order.
        /// </summary>
        [DispId(1610809557)]
        void DSPWrite3Msg([In()] [MarshalAs(UnmanagedType.BStr)] string MsgL1, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In()] [Out()] ref short LineMode, [In()] [Out()] ref short BuzzMode, [In()] [Out()] ref short BuzzTime, [In()] [Out()] ref short LedMode, [In()] [Out()] ref short LedTime, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809558)]
        void DSPWrite4Msg([In()] [MarshalAs(UnmanagedType.BStr)] string MsgL1, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In()] [Out()] ref short LineMode, [In()] [Out()] ref short BuzzMode, [In()] [Out()] ref short BuzzTime, [In()] [Out()] ref short LedMode, [In()] [Out()] ref short LedTime, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809559)]
        void ReadDisplay([In()] short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809567)]
        void ResetButtonDSP([In()] short Button, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Value is optional, so the command string alone is enough for a call.
        /// </summary>
        [DispId(1610809584)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfAux([In()] [MarshalAs(UnmanagedType.BStr)] string Command, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        [DispId(1610809585)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfPlc([In()] [MarshalAs(UnmanagedType.BStr)] string Command, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        [DispId(1610809586)]
        void ProcessName([In()] [MarshalAs(UnmanagedType.BStr)] string Name);
        
        /// <summary>
        /// WordOut is a ref string, so the text describing the outputs can come back altered.
        /// </summary>
        [DispId(1610809594)]
        void SetAllOutput([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809595)]
        void SubCode([In()] int Code, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809596)]
        void ReadLogCassaforte([In()] short Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// CardNum is a ref int while level is a ref short, so each needs its own correctly typed
        /// variable. DateScad and HourScad travel as plain strings, so the signature enforces no
        /// format on them. Data1 and Data2 are optional ref ints at the end.
        /// </summary>
        [DispId(1610809618)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WriteCard([In()] int CodeImp, [In()] [Out()] ref int CardNum, [In()] [Out()] ref short level, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In()] [Out()] ref short Timeframes, [Optional()] [In()] [Out()] ref int Data1, [Optional()] [In()] [Out()] ref int Data2);
        
        /// <summary>
        /// The optional CodeB and LivB come after Pwr. A positional call must supply Pwr to reach
        /// them; named arguments can skip it.
        /// </summary>
        [DispId(1610809627)]
        void WriteValidCode([In()] int CodeA, [In()] [Out()] ref short LivA, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Optional()] [In()] [Out()] ref int CodeB, [Optional()] [In()] [Out()] ref short LivB);
        
        /// <summary>
        /// Takes twelve parameters: value1 and value2 are required, and Code and value3 through
        /// Value8 are optional. Named arguments are case-sensitive and must match exactly. For
        /// example, lowercase value3 but capitalised Value4, so `Value5: "x"` sets only the fifth
        /// value.
        /// </summary>
        [DispId(1610809638)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MDT([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string value1, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string value2, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Code, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string value3, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value4, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value5, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value6, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value7, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value8);
        
        [DispId(1610809647)]
        void SetOutPrx([In()] int Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809662)]
        bool WY([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Takes a string by value and returns a byte, so the result is always in the range 0 to
        /// 255.
        /// </summary>
        [DispId(1610809671)]
        byte ByteDecode([In()] [MarshalAs(UnmanagedType.BStr)] string CodeByte);
        
        [DispId(1610809680)]
        void CommandScene([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809681)]
        void ReadDimmer([In()] short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Register is fixed by value, while Value is a ref short that may come back changed along
        /// with Ind and Srv.
        /// </summary>
        [DispId(1610809682)]
        void WriteDimmer([In()] short Register, [In()] [Out()] ref short Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// StartServer and StartWorkstation take no arguments and return nothing, so success can
        /// only be inferred from the absence of a COMException.
        /// </summary>
        [DispId(1610809691)]
        void StartServer();
        
        [DispId(1610809692)]
        void StartWorkstation();
        
        /// <summary>
        /// ISActive is a ref bool marshaled as a VARIANT_BOOL, so its value after the call comes
        /// from the COM object, not from the caller. The name SerchApp must be spelled exactly as
        /// declared.
        /// </summary>
        [DispId(1610809693)]
        int SerchApp([In()] [MarshalAs(UnmanagedType.BStr)] string myName, [In()] [Out()] ref bool ISActive);
        
        /// <summary>
        /// lForm is passed as an IDispatch pointer rather than a VARIANT. Because it is by
        /// reference, the caller's variable can refer to a different object afterwards.
        /// </summary>
        [DispId(1610809719)]
        void LockMouse([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object lForm);
        
        /// <summary>
        /// Takes no argument identifying what LockMouse received, so any link between the two calls
        /// exists only inside the COM object.
        /// </summary>
        [DispId(1610809720)]
        void UnlockMouse();
        
        [DispId(1610809737)]
        bool Ext_Process_Flag([In()] short Flag, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        [DispId(1610809746)]
        void WriteEnabledCnfDSP([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809747)]
        void WriteDSPSetting([In()] [MarshalAs(UnmanagedType.BStr)] string Code, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Cmd is a string by value, while Id is a ref short that may come back changed.
        /// </summary>
        [DispId(1610809756)]
        void MultimediaPlayer([In()] [MarshalAs(UnmanagedType.BStr)] string Cmd, [In()] [Out()] ref short Id, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// All four string parameters after key are required and by reference, so each needs its
        /// own assignable variable.
        /// </summary>
        [DispId(1610809758)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IntSyswin([In()] short key, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string name1, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string name2, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// CounterIn1, CounterIn2 and CounterIn3 have identical signatures and return a BSTR, while
        /// ReadCounter below returns nothing.
        /// </summary>
        [DispId(1610809768)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn1([In()] short Ind, [In()] [Out()] ref short Srv);
        
        [DispId(1610809769)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn2([In()] short Ind, [In()] [Out()] ref short Srv);
        
        [DispId(1610809770)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn3([In()] short Ind, [In()] [Out()] ref short Srv);
        
        [DispId(1610809771)]
        void ReadCounter([In()] short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Takes no arguments and returns a BSTR converted to a managed string.
        /// </summary>
        [DispId(1610809772)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ObjVersion();
        
        /// <summary>
        /// Value carries a DefaultParameterValue while Code does not, so an omitted Value is filled
        /// from metadata and an omitted Code falls back to the plain Optional rule.
        /// </summary>
        [DispId(1610809787)]
        int DTHP([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short NumReg, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [DefaultParameterValue("")] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        [DispId(1610809788)]
        Flag HP_ReadIO([In()] short Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Root, key, Section and nameValue are required ref strings; only the trailing Value is
        /// optional and has a metadata default.
        /// </summary>
        [DispId(1610809798)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string XML([In()] [MarshalAs(UnmanagedType.BStr)] string Registry, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Root, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string key, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Section, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string nameValue, [Optional()] [In()] [Out()] [DefaultParameterValue("*")] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Buffer is an int by value, and the result is a single-precision float.
        /// </summary>
        [DispId(1610809817)]
        float BufferCount([In()] int Buffer, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Pause uses C# default-value syntax, which compiles to the same Optional and
        /// DefaultParameterValue metadata as the attributes elsewhere, so omitting it passes 10. It
        /// is the only parameter here declared this way.
        /// </summary>
        [DispId(1610809819)]
        void CallFilter([In()] int Pause = 10);
        
        [DispId(1610809830)]
        void ReadDaikinMode([In()] short Index, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809841)]
        void HP_ReadConfiguration([In()] int Command, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// The write form adds a required Pwr after Srv, unlike HP_ReadConfiguration.
        /// </summary>
        [DispId(1610809842)]
        void HP_WriteConfiguration([In()] int Command, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// DayWeek comes first and by value here, but in HP_WriteChrono it is a ref parameter
        /// placed after the eight hour values.
        /// </summary>
        [DispId(1610809843)]
        void HP_ReadChrono([In()] short DayWeek, [In()] [Out()] ref short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Takes fifteen parameters: Master by value, then Node, Group, Hour1 to Hour8, DayWeek,
        /// Ind and Srv as ref shorts, and a required Pwr. Passing them positionally is easy to get
        /// wrong, so named arguments are clearer.
        /// </summary>
        [DispId(1610809844)]
        void HP_WriteChrono([In()] short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref short Group, [In()] [Out()] ref short Hour1, [In()] [Out()] ref short Hour2, [In()] [Out()] ref short Hour3, [In()] [Out()] ref short Hour4, [In()] [Out()] ref short Hour5, [In()] [Out()] ref short Hour6, [In()] [Out()] ref short Hour7, [In()] [Out()] ref short Hour8, [In()] [Out()] ref short DayWeek, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// IS_Slave is a ref bool marshaled as a VARIANT_BOOL, and Pwr is required.
        /// </summary>
        [DispId(1610809845)]
        void ResetOneInputIO([In()] short Num_Inp, [In()] [Out()] ref short MasterIO, [In()] [Out()] ref short SlaveIO, [In()] [Out()] ref bool IS_Slave, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Mode is a byte, so it ranges from 0 to 255. The optional Attended comes before Pwr, so
        /// named arguments let a caller set Pwr without passing Attended.
        /// </summary>
        [DispId(1610809856)]
        void DMX_SetValue([In()] byte Mode, [In()] [Out()] ref short Channel, [In()] [Out()] ref short Value, [In()] [Out()] ref short Delay1, [In()] [Out()] ref short Delay2, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] ref bool Attended, [Optional()] [DefaultParameterValue("")] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809857)]
        void DMX_ReadValue([In()] byte Mode, [In()] [Out()] ref short Channel, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        [DispId(1610809858)]
        void DMX_ReadDefaultValue([In()] byte Mode, [In()] [Out()] ref short Channel, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Value is a ref byte here but a ref short in DMX_SetValue, so one variable cannot serve
        /// both calls.
        /// </summary>
        [DispId(1610809859)]
        void DMX_WriteDefaultValue([In()] byte Mode, [In()] [Out()] ref short Channel, [In()] [Out()] ref byte Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [DefaultParameterValue("")] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809860)]
        void DMX_Reset([In()] short Ind, [In()] [Out()] ref short Srv, [Optional()] [DefaultParameterValue("")] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// WriteValue and ReadValue share one signature, and Ind is a ref int here rather than the
        /// ref short used by most calls.
        /// </summary>
        [DispId(1610809871)]
        void WriteValue([In()] int XC_Code, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Data, [In()] [Out()] ref int Ind, [In()] [Out()] ref short Srv, [Optional()] [DefaultParameterValue("")] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809872)]
        void ReadValue([In()] int XC_Code, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Data, [In()] [Out()] ref int Ind, [In()] [Out()] ref short Srv, [Optional()] [DefaultParameterValue("")] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809873)]
        Flag WordDecode([In()] int WordValue);
        
        /// <summary>
        /// Enabled_PhonePass further down inserts a ref short TimeFrame after Activity. A
        /// positional call copied from this method therefore shifts every later argument by one
        /// place.
        /// </summary>
        [DispId(1610809884)]
        void Enabled_Phone([In()] [MarshalAs(UnmanagedType.BStr)] string NPhone, [In()] [Out()] ref short Activity, [In()] [Out()] ref int VAddress, [In()] [Out()] ref short Svr, [Optional()] [DefaultParameterValue(((short)(5)))] [In()] [Out()] ref short Master, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// MasterHP is a ref bool here and in ReadGsmLog, but a ref short in CheckPhone, ReadPhone
        /// and DeleteAllPhone, so the same name needs differently typed variables.
        /// </summary>
        [DispId(1610809885)]
        void DeleteGsmLog([In()] int Ind, [In()] [Out()] ref short Srv, [Optional()] [DefaultParameterValue("")] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Optional()] [In()] [Out()] ref bool MasterHP);
        
        /// <summary>
        /// NumLog is the last optional parameter and has a metadata default, so named arguments are
        /// the simple way to set it alone.
        /// </summary>
        [DispId(1610809886)]
        void ReadGsmLog([In()] int Ind, [In()] [Out()] ref short Srv, [Optional()] [DefaultParameterValue("")] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Optional()] [In()] [Out()] ref bool MasterHP, [Optional()] [DefaultParameterValue(65535)] [In()] [Out()] ref int NumLog);
        
        [DispId(1610809887)]
        void CheckPhone([In()] [MarshalAs(UnmanagedType.BStr)] string NPhone, [In()] [Out()] ref int Ind, [In()] [Out()] ref short Srv, [Optional()] [DefaultParameterValue(((short)(0)))] [In()] [Out()] ref short MasterHP);
        
        [DispId(1610809888)]
        void ReadPhone([In()] int Ind, [In()] [Out()] ref short Srv, [Optional()] [DefaultParameterValue(((short)(0)))] [In()] [Out()] ref short MasterHP);
        
        [DispId(1610809889)]
        void DeleteAllPhone([In()] int Ind, [In()] [Out()] ref short Srv, [Optional()] [DefaultParameterValue(((short)(0)))] [In()] [Out()] ref short MasterHP);
        
        /// <summary>
        /// MyMonth is a ref byte and MyYear is a string, so year and month are passed in different
        /// forms.
        /// </summary>
        [DispId(1610809890)]
        void Log_Show([In()] [MarshalAs(UnmanagedType.BStr)] string NameFile, [Optional()] [In()] [Out()] ref byte MyMonth, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MyYear, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string RootData);
        
        /// <summary>
        /// Compared with Send_SMS, this version inserts Ind before Srv and makes Pwr required.
        /// </summary>
        [DispId(1610809898)]
        void Send_SMS_HP([In()] [MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// WordToInteger and IntegertoWord both map an int to an int by value. Note the lowercase t
        /// in IntegertoWord, which callers must match.
        /// </summary>
        [DispId(1610809909)]
        int WordToInteger([In()] int Valore);
        
        [DispId(1610809910)]
        int IntegertoWord([In()] int Value);
        
        [DispId(1610809921)]
        void Enabled_PhonePass([In()] [MarshalAs(UnmanagedType.BStr)] string NPhone, [In()] [Out()] ref short Activity, [In()] [Out()] ref short TimeFrame, [In()] [Out()] ref int VAddress, [In()] [Out()] ref short Svr, [Optional()] [DefaultParameterValue(((short)(5)))] [In()] [Out()] ref short Master, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is a ref int here, while Set_Band below passes Address and Svr as ref shorts.
        /// </summary>
        [DispId(1610809932)]
        void Read_Band([In()] short NBand, [In()] [Out()] ref int Ind, [In()] [Out()] ref short Srv, [Optional()] [DefaultParameterValue("")] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809933)]
        void Set_Band([In()] short NBand, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In()] [Out()] ref short Address, [In()] [Out()] ref short Svr, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master goes by value; Line, Ballast, Value, Ind and Srv go by reference.
        /// DALI_OnOff_Group differs only in taking Group instead of Ballast.
        /// </summary>
        [DispId(1610809944)]
        void DALI_OnOff_Ballast([In()] short Master, [In()] [Out()] ref short Line, [In()] [Out()] ref short Ballast, [In()] [Out()] ref short Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [DefaultParameterValue("")] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809945)]
        void DALI_OnOff_Group([In()] short Master, [In()] [Out()] ref short Line, [In()] [Out()] ref short Group, [In()] [Out()] ref short Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [DefaultParameterValue("")] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// level and Fade are ref bytes limited to 0 to 255, unlike the ref short Value of the
        /// on/off calls above.
        /// </summary>
        [DispId(1610809946)]
        void DALI_Dimmer_Ballast([In()] short Master, [In()] [Out()] ref short Line, [In()] [Out()] ref short Ballast, [In()] [Out()] ref byte level, [In()] [Out()] ref byte Fade, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [DefaultParameterValue("")] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809947)]
        void DALI_Dimmer_Group([In()] short Master, [In()] [Out()] ref short Line, [In()] [Out()] ref short Group, [In()] [Out()] ref byte level, [In()] [Out()] ref byte Fade, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [DefaultParameterValue("")] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// SceneL1 and SceneL2 are typed as System.Array, so the signature fixes neither the rank
        /// nor the element type. Nothing checks the array's shape at compile time.
        /// </summary>
        [DispId(1610809948)]
        void DALI_Go_To_Scene([In()] short Master, [In()] [Out()] ref System.Array SceneL1, [In()] [Out()] ref System.Array SceneL2, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [DefaultParameterValue("")] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809949)]
        void HP_ReadStatusDALI([In()] short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Every parameter is by reference, including Master, and the result is a BSTR. Cmd is a
        /// ref int and the write flag is named PacWrite, while SendFillPacked below uses a ref
        /// short Cmd and SendWrite.
        /// </summary>
        [DispId(1610809968)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FillPacket([In()] [Out()] ref short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref bool PacWrite, [In()] [Out()] ref int Cmd, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string subCmd);
        
        /// <summary>
        /// Value is a ref int here, while Read_Digital_AV has no Value parameter at all.
        /// </summary>
        [DispId(1610809979)]
        void Set_Digital_AV([In()] short Master, [In()] [Out()] ref short Zone, [In()] [Out()] ref int Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [DefaultParameterValue("")] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809980)]
        void Read_Digital_AV([In()] short Master, [In()] [Out()] ref short Zone, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        [DispId(1610809981)]
        void Set_Analog_AV([In()] short Master, [In()] [Out()] ref short Zone, [In()] [Out()] ref short Command, [In()] [Out()] ref int Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [DefaultParameterValue("")] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809982)]
        void Read_Analog_AV([In()] short Master, [In()] [Out()] ref short Zone, [In()] [Out()] ref short Command, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        [DispId(1610809983)]
        void Set_Scenery_AV([In()] short Master, [In()] [Out()] ref short Scenery, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [DefaultParameterValue("")] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// IR_Command is a System.Array by reference, so the caller's variable may refer to a
        /// different array after the call.
        /// </summary>
        [DispId(1610809984)]
        void IR_Command_AV([In()] short Master, [In()] [Out()] ref System.Array IR_Command, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [DefaultParameterValue("")] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809995)]
        void Reset_AV([In()] short Master, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [DefaultParameterValue("")] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Returns an int and passes Master, Node and Srv by reference, whereas CPU_Address takes
        /// only Srv.
        /// </summary>
        [DispId(1610810011)]
        int VirtualCpu_Address([In()] short CPU_Address, [In()] [Out()] ref short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Value is optional yet passed by value, so nothing the COM object does to it returns to
        /// the caller. Code is an optional ref string.
        /// </summary>
        [DispId(1610810014)]
        bool StandbySvr([Optional()] [DefaultParameterValue("")] [In()] [MarshalAs(UnmanagedType.BStr)] string Value, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        [DispId(1610810025)]
        void Status([In()] short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Bit is a ref byte and Value a ref bool marshaled as a VARIANT_BOOL; the int result is
        /// returned directly.
        /// </summary>
        [DispId(1610810041)]
        int WriteBit([In()] int Register, [In()] [Out()] ref byte Bit, [In()] [Out()] ref bool Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        [DispId(1610810055)]
        void SendFillPacked([In()] short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] ref short Cmd, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In()] [Out()] ref bool SendWrite, [Optional()] [DefaultParameterValue("pippo")] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610810066)]
        void SendEnabled([In()] short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [DefaultParameterValue("")] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Attachment is optional and comes before the optional Pwr, so named arguments let a
        /// caller pass Pwr without an attachment.
        /// </summary>
        [DispId(1610810084)]
        void Service_Email([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Subject, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] ref short Srv, [Optional()] [DefaultParameterValue("")] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Attachment, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610810095)]
        void Read_BandPhonePass([In()] short Master, [In()] [Out()] ref short NBand, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [DefaultParameterValue("")] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Start and stop times are split into separate hour and minute strings, while Set_Band
        /// passes a single StartHour and StopHour.
        /// </summary>
        [DispId(1610810096)]
        void Set_BandPhonePass([In()] short Master, [In()] [Out()] ref short NBand, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [Optional()] [DefaultParameterValue("")] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
    }
}
