/*
 * Declares the managed view of a COM automation interface, identified by the GUID above, so that
 * .NET code can call an object implemented outside the runtime. Because it is marked ComImport,
 * the runtime supplies no bodies: every property access or method call is forwarded to the
 * underlying COM object, and the DispId on each member selects the routine when the object is
 * called late-bound through IDispatch. The FHidden type-library flag only hides the interface from
 * object browsers and does not change how calls behave. String parameters travel as BSTRs, and
 * results marked UnmanagedType.Struct come back as VARIANTs, surfacing here as boxed values in an
 * object. Parameters passed by ref let the COM side write values back, so callers must pass
 * variables rather than literals. Optional parameters with DefaultParameterValue are filled with
 * that default when the caller omits them.
 */
namespace Drive_Xcomm {
    using System;
    using System.Runtime.InteropServices;
    
    
    /// <remarks/>
    [System.Runtime.InteropServices.GuidAttribute("A200A36E-192A-4A5B-A5C7-DDD78C500F83")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public interface XComm___v66 {
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        bool DisabledServer {
            // Reads the flag from the COM object on every access; nothing is cached on the managed
            // side. The getter carries the same DispId as the property and its setter, and the COM
            // side tells the read apart from the write by the invoke kind (property-get rather
            // than property-put), so this number must not be changed independently of the
            // setter's. A bool in a COM interface is marshalled by default as a VARIANT_BOOL,
            // where 0 is false and -1 is true, and is converted to and from the managed true and
            // false on each call.
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            get;
            // Writes the flag straight through to the COM object; there is no managed backing
            // field, so the value read back afterwards is whatever the COM side then reports. The
            // setter shares the getter's DispId, and the two are told apart by the property-put
            // invoke kind. For early-bound calls the runtime builds the vtable from the
            // declaration order of members, so moving, adding or removing members ahead of other
            // members would route calls to the wrong slots on the COM object.
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            set;
        }
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809350)]
        void Enabled_Card(int NCard, ref short Activity, ref int VAddress, ref short Svr, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr, [System.Runtime.InteropServices.OptionalAttribute()] ref short Delay);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809351)]
        void ReadCard(int VAddress, ref short Svr, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809352)]
        bool ConnectSRV();
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809353)]
        bool ConnectWS();
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809359)]
        void Send_SMS([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string PhoneNumber, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, ref short Srv, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809360)]
        void Send_E_Mail([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, ref short Srv, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809361)]
        void Send_Fax([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FaxNumber, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, ref short Srv, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809367)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object LocalVoice([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg, [System.Runtime.InteropServices.OptionalAttribute()] ref short Voice);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809368)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object VoiceOnTheNet([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg, [System.Runtime.InteropServices.OptionalAttribute()] ref short Voice);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809375)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object WriteSocket([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string IP, ref int Port, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, [System.Runtime.InteropServices.OptionalAttribute()] ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809382)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string SendPassword([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Pass);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809389)]
        void ReadNumTransAux(short VAddress, ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809390)]
        void ReadLogCard(int VAddress, ref int Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809391)]
        void DeleteAllMemoryAux(int VAddress, ref int Srv, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809399)]
        short MaxSrv();
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809400)]
        short MaxPlc();
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809401)]
        int PlcType(short Ind, ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809402)]
        int DT([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref bool ShortDt, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809403)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string WK0(short Address, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809406)]
        bool PLC_IN([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809407)]
        bool PLC_OUT([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809410)]
        bool WR([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809411)]
        int SV([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809412)]
        int EV([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809413)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string WK1(short Address, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809414)]
        bool MX([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809415)]
        bool MY([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809416)]
        bool IH(short Address, ref short Ind, ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809417)]
        bool OH(short Address, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809420)]
        bool WL([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809421)]
        int LDT([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref bool ShortDt, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809422)]
        bool K0(short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809423)]
        bool K1(short Ind, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809439)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string DataPoint([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Point, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809455)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string Send_Log([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809463)]
        short MaxEny();
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809472)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string EnergyData(short Ind, ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809473)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string AuxEnergy([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809474)]
        short CPU_Address(short Address, ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809482)]
        short Local_card([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Num_card, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string level, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Ora, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string XData1, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string XData2);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809483)]
        void Set_Fasce(short Num_Fascia, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Inizio, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Fine, ref short Address, ref short Svr, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809491)]
        void Busy(int Code, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809492)]
        void FrameCapture([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string NameFile, [System.Runtime.InteropServices.OptionalAttribute()] ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809493)]
        void VideoCapture(short TimeRecorder, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string NameFile, [System.Runtime.InteropServices.OptionalAttribute()] ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809494)]
        void SetUpperLimit(short Value, [System.Runtime.InteropServices.OptionalAttribute()] ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809495)]
        void SetLowerLimit(short Value, [System.Runtime.InteropServices.OptionalAttribute()] ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809496)]
        void MyVideo(int Destination, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string NameFile, [System.Runtime.InteropServices.OptionalAttribute()] ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809502)]
        int VirtualAddress(short CPU_Address, ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809507)]
        float TaskTime(int Process, ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809508)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string SysCnf([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Command);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809521)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string MSV(short Address, ref short Ind, ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809522)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string MEV(short Address, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809530)]
        void ResetInput(short Ind, ref short Srv, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809538)]
        void SetLedPRX(short ValueLed, ref short ValueBuzzer, ref short Ind, ref short Srv, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809546)]
        void ResetOneInput(short Num_Inp, ref short Ind, ref short Srv, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809554)]
        void WriteDSPBuzzer([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, ref short TimeOFF, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809555)]
        void WriteDSPBackLight([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, ref short TimeOFF, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809556)]
        void DSPWriteMsg([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg, ref short Num_Line, ref short LineMode, ref short BuzzMode, ref short BuzzTime, ref short LedMode, ref short LedTime, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809557)]
        void DSPWrite3Msg([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string MsgL1, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL2, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL3, ref short LineMode, ref short BuzzMode, ref short BuzzTime, ref short LedMode, ref short LedTime, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809558)]
        void DSPWrite4Msg([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string MsgL1, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL2, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL3, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL4, ref short LineMode, ref short BuzzMode, ref short BuzzTime, ref short LedMode, ref short LedTime, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809559)]
        void ReadDisplay(short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809567)]
        void ResetButtonDSP(short Button, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809584)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string SysCnfAux([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Command, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809585)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string SysCnfPlc([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Command, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809586)]
        void ProcessName([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809594)]
        void SetAllOutput([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string WordOut, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809595)]
        void SubCode(int Code, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809596)]
        void ReadLogCassaforte(short Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809618)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string WriteCard(int CodeImp, ref int CardNum, ref short level, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string FlagControl, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string DateScad, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string HourScad, ref short Timeframes, [System.Runtime.InteropServices.OptionalAttribute()] ref int Data1, [System.Runtime.InteropServices.OptionalAttribute()] ref int Data2);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809627)]
        void WriteValidCode(int CodeA, ref short LivA, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr, [System.Runtime.InteropServices.OptionalAttribute()] ref int CodeB, [System.Runtime.InteropServices.OptionalAttribute()] ref short LivB);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809638)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string MDT([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string value1, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string value2, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string value3, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value4, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value5, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value6, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value7, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value8);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809647)]
        void SetOutPrx(int Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809662)]
        bool WY([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809671)]
        byte ByteDecode([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string CodeByte);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809680)]
        void CommandScene([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809681)]
        void ReadDimmer(short Ind, ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809682)]
        void WriteDimmer(short Register, ref short Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809691)]
        void StartServer();
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809692)]
        void StartWorkstation();
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809693)]
        int SerchApp([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string myName, ref bool ISActive);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809719)]
        void LockMouse([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object lForm);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809720)]
        void UnlockMouse();
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809737)]
        bool Ext_Process_Flag(short Flag, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809746)]
        void WriteEnabledCnfDSP([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809747)]
        void WriteDSPSetting([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Code, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809756)]
        void MultimediaPlayer([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Cmd, ref short Id, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809758)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string IntSyswin(short key, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string name1, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string name2, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string nameValue, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809768)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string CounterIn1(short Ind, ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809769)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string CounterIn2(short Ind, ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809770)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string CounterIn3(short Ind, ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809771)]
        void ReadCounter(short Ind, ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809772)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ObjVersion();
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809787)]
        int DTHP([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short NumReg, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809788)]
        Flag HP_ReadIO(short Address, ref short Ind, ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809798)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string XML([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Registry, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Root, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string key, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Section, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string nameValue, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("*")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809817)]
        float BufferCount(int Buffer, ref short Ind, ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809819)]
        void CallFilter([System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(10)] int Pause);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809830)]
        void ReadDaikinMode(short Index, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809841)]
        void HP_ReadConfiguration(int Command, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, ref short Ind, ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809842)]
        void HP_WriteConfiguration(int Command, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809843)]
        void HP_ReadChrono(short DayWeek, ref short Master, ref short Node, ref short Ind, ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809844)]
        void HP_WriteChrono(short Master, ref short Node, ref short Group, ref short Hour1, ref short Hour2, ref short Hour3, ref short Hour4, ref short Hour5, ref short Hour6, ref short Hour7, ref short Hour8, ref short DayWeek, ref short Ind, ref short Srv, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809845)]
        void ResetOneInputIO(short Num_Inp, ref short MasterIO, ref short SlaveIO, ref bool IS_Slave, ref short Ind, ref short Srv, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809856)]
        void DMX_SetValue(byte Mode, ref short Channel, ref short Value, ref short Delay1, ref short Delay2, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref bool Attended, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809857)]
        void DMX_ReadValue(byte Mode, ref short Channel, ref short Ind, ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809858)]
        void DMX_ReadDefaultValue(byte Mode, ref short Channel, ref short Ind, ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809859)]
        void DMX_WriteDefaultValue(byte Mode, ref short Channel, ref byte Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809860)]
        void DMX_Reset(short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809871)]
        void WriteValue(int XC_Code, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data, ref int Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809872)]
        void ReadValue(int XC_Code, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data, ref int Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809873)]
        Flag WordDecode(int WordValue);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809884)]
        void Enabled_Phone([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone, ref short Activity, ref int VAddress, ref short Svr, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(5)))] ref short Master, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809885)]
        void DeleteGsmLog(int Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr, [System.Runtime.InteropServices.OptionalAttribute()] ref bool MasterHP);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809886)]
        void ReadGsmLog(int Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr, [System.Runtime.InteropServices.OptionalAttribute()] ref bool MasterHP, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(65535)] ref int NumLog);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809887)]
        void CheckPhone([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone, ref int Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] ref short MasterHP);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809888)]
        void ReadPhone(int Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] ref short MasterHP);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809889)]
        void DeleteAllPhone(int Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] ref short MasterHP);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809890)]
        void Log_Show([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string NameFile, [System.Runtime.InteropServices.OptionalAttribute()] ref byte MyMonth, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MyYear, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string RootData);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809898)]
        void Send_SMS_HP([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string PhoneNumber, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, ref short Ind, ref short Srv, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809909)]
        int WordToInteger(int Valore);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809910)]
        int IntegertoWord(int Value);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809921)]
        void Enabled_PhonePass([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone, ref short Activity, ref short TimeFrame, ref int VAddress, ref short Svr, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(5)))] ref short Master, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809932)]
        void Read_Band(short NBand, ref int Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809933)]
        void Set_Band(short NBand, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StartHour, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StopHour, ref short Address, ref short Svr, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809944)]
        void DALI_OnOff_Ballast(short Master, ref short Line, ref short Ballast, ref short Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809945)]
        void DALI_OnOff_Group(short Master, ref short Line, ref short Group, ref short Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809946)]
        void DALI_Dimmer_Ballast(short Master, ref short Line, ref short Ballast, ref byte level, ref byte Fade, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809947)]
        void DALI_Dimmer_Group(short Master, ref short Line, ref short Group, ref byte level, ref byte Fade, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809948)]
        void DALI_Go_To_Scene(short Master, ref System.Array SceneL1, ref System.Array SceneL2, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809949)]
        void HP_ReadStatusDALI(short Ind, ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809968)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string FillPacket(ref short Master, ref short Node, ref bool PacWrite, ref int Cmd, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string subCmd);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809979)]
        void Set_Digital_AV(short Master, ref short Zone, ref int Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809980)]
        void Read_Digital_AV(short Master, ref short Zone, ref short Ind, ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809981)]
        void Set_Analog_AV(short Master, ref short Zone, ref short Command, ref int Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809982)]
        void Read_Analog_AV(short Master, ref short Zone, ref short Command, ref short Ind, ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809983)]
        void Set_Scenery_AV(short Master, ref short Scenery, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809984)]
        void IR_Command_AV(short Master, ref System.Array IR_Command, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610809995)]
        void Reset_AV(short Master, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610810011)]
        int VirtualCpu_Address(short CPU_Address, ref short Master, ref short Node, ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610810014)]
        bool StandbySvr([System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610810025)]
        void Status(short Ind, ref short Srv);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610810041)]
        int WriteBit(int Register, ref byte Bit, ref bool Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610810055)]
        void SendFillPacked(short Master, ref short Node, ref short Ind, ref short Srv, ref short Cmd, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string subCmd, ref bool SendWrite, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("pippo")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610810066)]
        void SendEnabled(short Master, ref short Node, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610810084)]
        void Service_Email([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Subject, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Attachment, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610810095)]
        void Read_BandPhonePass(short Master, ref short NBand, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <remarks/>
        [System.Runtime.InteropServices.DispIdAttribute(1610810096)]
        void Set_BandPhonePass(short Master, ref short NBand, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StartHour, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StartMinute, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StopHour, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StopMinute, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    }
}
