/*
 * Declares the managed view of a COM interface that is identified by the Guid attribute. Casting a
 * COM object to this interface queries it for that interface ID. Every member is marked
 * InternalCall and has no managed body, so each call runs inside the COM object. The interface
 * declares no InterfaceType, so it is treated as dual: early-bound calls go through the vtable in
 * declaration order, and late-bound callers use the DispIds. Members must therefore keep both
 * their order and their DispIds. Strings cross as BSTRs, and In/Out ref arguments carry back
 * whatever values the COM side writes.
 */
namespace Drive_Xcomm {
    using System;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    ///Classe di interop per Interfaccia XComm___v16
    ///</summary>
    [ComImport()]
    [Guid("FDC15424-49FB-40FE-96D8-234268996939")]
    [TypeLibType(((short)(16)))]
    public interface XComm___v16 {
        
        /// <summary>
        ///Proxy per la proprietà DISABLEDSERVER..
        ///</summary>
        [DispIdAttribute(((int)(0x68030000)))]
        bool DisabledServer {
            // The getter and setter share the property's DispId. IDispatch tells a read from a
            // write by the invoke kind (property get or property put), not by a separate ID. As
            // the first member of a dual interface, the getter takes the vtable slot right after
            // the seven IUnknown and IDispatch methods. Moving this property or adding a member
            // above it would shift every later slot.
            [DispId(0x68030000)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // The setter comes directly after the getter in the vtable, so the two accessors must
            // stay in this order. The In attribute on the implicit value parameter marshals the
            // bool to the COM side only; nothing is copied back after the call.
            [DispId(0x68030000)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        ///Proxy per il metodo Enabled_Card..
        ///</summary>
        [DispIdAttribute(0x60030006)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Enabled_Card([In()] int NCard, [In(), Out()] ref short Activity, [In(), Out()] ref int VAddress, [In(), Out()] ref short Svr, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In(), Out(), Optional()] ref short Delay);
        
        /// <summary>
        ///Proxy per il metodo ReadCard..
        ///</summary>
        [DispIdAttribute(0x60030007)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadCard([In()] int VAddress, [In(), Out()] ref short Svr, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo ConnectSRV..
        ///</summary>
        [DispIdAttribute(0x60030008)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ConnectSRV();
        
        /// <summary>
        ///Proxy per il metodo ConnectWS..
        ///</summary>
        [DispIdAttribute(0x60030009)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ConnectWS();
        
        /// <summary>
        ///Proxy per il metodo Send_SMS..
        ///</summary>
        [DispIdAttribute(0x6003000f)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Send_SMS([In(), MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Msg, [In(), Out()] ref short Srv, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo Send_E_Mail..
        ///</summary>
        [DispIdAttribute(0x60030010)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Send_E_Mail([In(), MarshalAs(UnmanagedType.BStr)] string Address, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Msg, [In(), Out()] ref short Srv, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo Send_Fax..
        ///</summary>
        [DispIdAttribute(0x60030011)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Send_Fax([In(), MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Msg, [In(), Out()] ref short Srv, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo LocalVoice..
        ///</summary>
        [DispIdAttribute(0x60030017)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object LocalVoice([In(), MarshalAs(UnmanagedType.BStr)] string Msg, [In(), Out(), Optional()] ref short Voice);
        
        /// <summary>
        ///Proxy per il metodo VoiceOnTheNet..
        ///</summary>
        [DispIdAttribute(0x60030018)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object VoiceOnTheNet([In(), MarshalAs(UnmanagedType.BStr)] string Msg, [In(), Out(), Optional()] ref short Voice);
        
        /// <summary>
        ///Proxy per il metodo WriteSocket..
        ///</summary>
        [DispIdAttribute(0x6003001f)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object WriteSocket([In(), MarshalAs(UnmanagedType.BStr)] string IP, [In(), Out()] ref int Port, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Msg, [In(), Out(), Optional()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo SendPassword..
        ///</summary>
        [DispIdAttribute(0x60030026)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string SendPassword([In(), MarshalAs(UnmanagedType.BStr)] string Pass);
        
        /// <summary>
        ///Proxy per il metodo ReadNumTransAux..
        ///</summary>
        [DispIdAttribute(0x6003002d)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadNumTransAux([In()] short VAddress, [In(), Out()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo ReadLogCard..
        ///</summary>
        [DispIdAttribute(0x6003002e)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadLogCard([In()] int VAddress, [In(), Out()] ref int Srv);
        
        /// <summary>
        ///Proxy per il metodo DeleteAllMemoryAux..
        ///</summary>
        [DispIdAttribute(0x6003002f)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DeleteAllMemoryAux([In()] int VAddress, [In(), Out()] ref int Srv, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo MaxSrv..
        ///</summary>
        [DispIdAttribute(0x60030037)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short MaxSrv();
        
        /// <summary>
        ///Proxy per il metodo MaxPlc..
        ///</summary>
        [DispIdAttribute(0x60030038)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short MaxPlc();
        
        /// <summary>
        ///Proxy per il metodo PlcType..
        ///</summary>
        [DispIdAttribute(0x60030039)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int PlcType([In()] short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo DT..
        ///</summary>
        [DispIdAttribute(0x6003003a)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int DT([In(), MarshalAs(UnmanagedType.BStr)] string Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional()] ref bool ShortDt, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        ///Proxy per il metodo WK0..
        ///</summary>
        [DispIdAttribute(0x6003003b)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string WK0([In()] short Address, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        ///Proxy per il metodo PLC_IN..
        ///</summary>
        [DispIdAttribute(0x6003003e)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool PLC_IN([In(), MarshalAs(UnmanagedType.BStr)] string Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo PLC_OUT..
        ///</summary>
        [DispIdAttribute(0x6003003f)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool PLC_OUT([In(), MarshalAs(UnmanagedType.BStr)] string Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo WR..
        ///</summary>
        [DispIdAttribute(0x60030042)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool WR([In(), MarshalAs(UnmanagedType.BStr)] string Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        ///Proxy per il metodo SV..
        ///</summary>
        [DispIdAttribute(0x60030043)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SV([In(), MarshalAs(UnmanagedType.BStr)] string Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        ///Proxy per il metodo EV..
        ///</summary>
        [DispIdAttribute(0x60030044)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int EV([In(), MarshalAs(UnmanagedType.BStr)] string Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo WK1..
        ///</summary>
        [DispIdAttribute(0x60030045)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string WK1([In()] short Address, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        ///Proxy per il metodo MX..
        ///</summary>
        [DispIdAttribute(0x60030046)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool MX([In(), MarshalAs(UnmanagedType.BStr)] string Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo MY..
        ///</summary>
        [DispIdAttribute(0x60030047)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool MY([In(), MarshalAs(UnmanagedType.BStr)] string Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        ///Proxy per il metodo IH..
        ///</summary>
        [DispIdAttribute(0x60030048)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool IH([In()] short Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo OH..
        ///</summary>
        [DispIdAttribute(0x60030049)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool OH([In()] short Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        ///Proxy per il metodo WL..
        ///</summary>
        [DispIdAttribute(0x6003004c)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool WL([In(), MarshalAs(UnmanagedType.BStr)] string Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        ///Proxy per il metodo LDT..
        ///</summary>
        [DispIdAttribute(0x6003004d)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int LDT([In(), MarshalAs(UnmanagedType.BStr)] string Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional()] ref bool ShortDt, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        ///Proxy per il metodo K0..
        ///</summary>
        [DispIdAttribute(0x6003004e)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool K0([In()] short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        ///Proxy per il metodo K1..
        ///</summary>
        [DispIdAttribute(0x6003004f)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool K1([In()] short Ind, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        ///Proxy per il metodo DataPoint..
        ///</summary>
        [DispIdAttribute(0x6003005f)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string DataPoint([In(), MarshalAs(UnmanagedType.BStr)] string Point, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        ///Proxy per il metodo Send_Log..
        ///</summary>
        [DispIdAttribute(0x6003006f)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string Send_Log([In(), MarshalAs(UnmanagedType.BStr)] string Msg);
        
        /// <summary>
        ///Proxy per il metodo MaxEny..
        ///</summary>
        [DispIdAttribute(0x60030077)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short MaxEny();
        
        /// <summary>
        ///Proxy per il metodo EnergyData..
        ///</summary>
        [DispIdAttribute(0x60030080)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string EnergyData([In()] short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo AuxEnergy..
        ///</summary>
        [DispIdAttribute(0x60030081)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string AuxEnergy([In(), MarshalAs(UnmanagedType.BStr)] string Value, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        ///Proxy per il metodo CPU_Address..
        ///</summary>
        [DispIdAttribute(0x60030082)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short CPU_Address([In()] short Address, [In(), Out()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo Local_card..
        ///</summary>
        [DispIdAttribute(0x6003008a)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short Local_card([In(), MarshalAs(UnmanagedType.BStr)] string Num_card, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string level, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Data, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Ora, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string XData1, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string XData2);
        
        /// <summary>
        ///Proxy per il metodo Set_Fasce..
        ///</summary>
        [DispIdAttribute(0x6003008b)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_Fasce([In()] short Num_Fascia, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Fine, [In(), Out()] ref short Address, [In(), Out()] ref short Svr, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo Busy..
        ///</summary>
        [DispIdAttribute(0x60030093)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Busy([In()] int Code, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Data);
        
        /// <summary>
        ///Proxy per il metodo FrameCapture..
        ///</summary>
        [DispIdAttribute(0x60030094)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void FrameCapture([In(), MarshalAs(UnmanagedType.BStr)] string NameFile, [In(), Out(), Optional()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo VideoCapture..
        ///</summary>
        [DispIdAttribute(0x60030095)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void VideoCapture([In()] short TimeRecorder, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In(), Out(), Optional()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo SetUpperLimit..
        ///</summary>
        [DispIdAttribute(0x60030096)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetUpperLimit([In()] short Value, [In(), Out(), Optional()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo SetLowerLimit..
        ///</summary>
        [DispIdAttribute(0x60030097)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetLowerLimit([In()] short Value, [In(), Out(), Optional()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo MyVideo..
        ///</summary>
        [DispIdAttribute(0x60030098)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MyVideo([In()] int Destination, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In(), Out(), Optional()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo VirtualAddress..
        ///</summary>
        [DispIdAttribute(0x6003009e)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int VirtualAddress([In()] short CPU_Address, [In(), Out()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo TaskTime..
        ///</summary>
        [DispIdAttribute(0x600300a3)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        float TaskTime([In()] int Process, [In(), Out()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo SysCnf..
        ///</summary>
        [DispIdAttribute(0x600300a4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string SysCnf([In(), MarshalAs(UnmanagedType.BStr)] string Command);
        
        /// <summary>
        ///Proxy per il metodo MSV..
        ///</summary>
        [DispIdAttribute(0x600300b1)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string MSV([In()] short Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo MEV..
        ///</summary>
        [DispIdAttribute(0x600300b2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string MEV([In()] short Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        ///Proxy per il metodo ResetInput..
        ///</summary>
        [DispIdAttribute(0x600300ba)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ResetInput([In()] short Ind, [In(), Out()] ref short Srv, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo SetLedPRX..
        ///</summary>
        [DispIdAttribute(0x600300c2)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetLedPRX([In()] short ValueLed, [In(), Out()] ref short ValueBuzzer, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo ResetOneInput..
        ///</summary>
        [DispIdAttribute(0x600300ca)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ResetOneInput([In()] short Num_Inp, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo WriteDSPBuzzer..
        ///</summary>
        [DispIdAttribute(0x600300d2)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteDSPBuzzer([In(), MarshalAs(UnmanagedType.BStr)] string Value, [In(), Out()] ref short TimeOFF, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo WriteDSPBackLight..
        ///</summary>
        [DispIdAttribute(0x600300d3)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteDSPBackLight([In(), MarshalAs(UnmanagedType.BStr)] string Value, [In(), Out()] ref short TimeOFF, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo DSPWriteMsg..
        ///</summary>
        [DispIdAttribute(0x600300d4)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DSPWriteMsg([In(), MarshalAs(UnmanagedType.BStr)] string Msg, [In(), Out()] ref short Num_Line, [In(), Out()] ref short LineMode, [In(), Out()] ref short BuzzMode, [In(), Out()] ref short BuzzTime, [In(), Out()] ref short LedMode, [In(), Out()] ref short LedTime, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo DSPWrite3Msg..
        ///</summary>
        [DispIdAttribute(0x600300d5)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DSPWrite3Msg([In(), MarshalAs(UnmanagedType.BStr)] string MsgL1, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In(), Out()] ref short LineMode, [In(), Out()] ref short BuzzMode, [In(), Out()] ref short BuzzTime, [In(), Out()] ref short LedMode, [In(), Out()] ref short LedTime, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo DSPWrite4Msg..
        ///</summary>
        [DispIdAttribute(0x600300d6)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DSPWrite4Msg([In(), MarshalAs(UnmanagedType.BStr)] string MsgL1, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In(), Out()] ref short LineMode, [In(), Out()] ref short BuzzMode, [In(), Out()] ref short BuzzTime, [In(), Out()] ref short LedMode, [In(), Out()] ref short LedTime, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo ReadDisplay..
        ///</summary>
        [DispIdAttribute(0x600300d7)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadDisplay([In()] short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo ResetButtonDSP..
        ///</summary>
        [DispIdAttribute(0x600300df)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ResetButtonDSP([In()] short Button, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo SysCnfAux..
        ///</summary>
        [DispIdAttribute(0x600300f0)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string SysCnfAux([In(), MarshalAs(UnmanagedType.BStr)] string Command, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        ///Proxy per il metodo SysCnfPlc..
        ///</summary>
        [DispIdAttribute(0x600300f1)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string SysCnfPlc([In(), MarshalAs(UnmanagedType.BStr)] string Command, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        ///Proxy per il metodo ProcessName..
        ///</summary>
        [DispIdAttribute(0x600300f2)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ProcessName([In(), MarshalAs(UnmanagedType.BStr)] string Name);
        
        /// <summary>
        ///Proxy per il metodo SetAllOutput..
        ///</summary>
        [DispIdAttribute(0x600300fa)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetAllOutput([In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo SubCode..
        ///</summary>
        [DispIdAttribute(0x600300fb)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SubCode([In()] int Code, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo ReadLogCassaforte..
        ///</summary>
        [DispIdAttribute(0x600300fc)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadLogCassaforte([In()] short Value, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo WriteCard..
        ///</summary>
        [DispIdAttribute(0x60030112)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string WriteCard([In()] int CodeImp, [In(), Out()] ref int CardNum, [In(), Out()] ref short level, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In(), Out()] ref short Timeframes, [In(), Out(), Optional()] ref int Data1, [In(), Out(), Optional()] ref int Data2);
        
        /// <summary>
        ///Proxy per il metodo WriteValidCode..
        ///</summary>
        [DispIdAttribute(0x6003011b)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteValidCode([In()] int CodeA, [In(), Out()] ref short LivA, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In(), Out(), Optional()] ref int CodeB, [In(), Out(), Optional()] ref short LivB);
        
        /// <summary>
        ///Proxy per il metodo MDT..
        ///</summary>
        [DispIdAttribute(0x60030126)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string MDT([In(), MarshalAs(UnmanagedType.BStr)] string Address, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string value1, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string value2, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string value3, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value4, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value5, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value6, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value7, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value8);
        
        /// <summary>
        ///Proxy per il metodo SetOutPrx..
        ///</summary>
        [DispIdAttribute(0x6003012f)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetOutPrx([In()] int Value, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo WY..
        ///</summary>
        [DispIdAttribute(0x6003013e)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool WY([In(), MarshalAs(UnmanagedType.BStr)] string Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        ///Proxy per il metodo ByteDecode..
        ///</summary>
        [DispIdAttribute(0x60030147)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte ByteDecode([In(), MarshalAs(UnmanagedType.BStr)] string CodeByte);
        
        /// <summary>
        ///Proxy per il metodo CommandScene..
        ///</summary>
        [DispIdAttribute(0x60030150)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CommandScene([In(), MarshalAs(UnmanagedType.BStr)] string Value, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo ReadDimmer..
        ///</summary>
        [DispIdAttribute(0x60030151)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadDimmer([In()] short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo WriteDimmer..
        ///</summary>
        [DispIdAttribute(0x60030152)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteDimmer([In()] short Register, [In(), Out()] ref short Value, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo StartServer..
        ///</summary>
        [DispIdAttribute(0x6003015b)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void StartServer();
        
        /// <summary>
        ///Proxy per il metodo StartWorkstation..
        ///</summary>
        [DispIdAttribute(0x6003015c)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void StartWorkstation();
        
        /// <summary>
        ///Proxy per il metodo SerchApp..
        ///</summary>
        [DispIdAttribute(0x6003015d)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SerchApp([In(), MarshalAs(UnmanagedType.BStr)] string myName, [In(), Out()] ref bool ISActive);
        
        /// <summary>
        ///Proxy per il metodo LockMouse..
        ///</summary>
        [DispIdAttribute(0x60030177)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void LockMouse([In(), Out(), MarshalAs(UnmanagedType.IDispatch)] ref object lForm);
        
        /// <summary>
        ///Proxy per il metodo UnlockMouse..
        ///</summary>
        [DispIdAttribute(0x60030178)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void UnlockMouse();
        
        /// <summary>
        ///Proxy per il metodo Ext_Process_Flag..
        ///</summary>
        [DispIdAttribute(0x60030189)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool Ext_Process_Flag([In()] short Flag, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        ///Proxy per il metodo WriteEnabledCnfDSP..
        ///</summary>
        [DispIdAttribute(0x60030192)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteEnabledCnfDSP([In(), MarshalAs(UnmanagedType.BStr)] string Value, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo WriteDSPSetting..
        ///</summary>
        [DispIdAttribute(0x60030193)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteDSPSetting([In(), MarshalAs(UnmanagedType.BStr)] string Code, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo MultimediaPlayer..
        ///</summary>
        [DispIdAttribute(0x6003019c)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MultimediaPlayer([In(), MarshalAs(UnmanagedType.BStr)] string Cmd, [In(), Out()] ref short Id, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        ///Proxy per il metodo IntSyswin..
        ///</summary>
        [DispIdAttribute(0x6003019e)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string IntSyswin([In()] short key, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string name1, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string name2, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        ///Proxy per il metodo CounterIn1..
        ///</summary>
        [DispIdAttribute(0x600301a8)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string CounterIn1([In()] short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo CounterIn2..
        ///</summary>
        [DispIdAttribute(0x600301a9)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string CounterIn2([In()] short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo CounterIn3..
        ///</summary>
        [DispIdAttribute(0x600301aa)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string CounterIn3([In()] short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo ReadCounter..
        ///</summary>
        [DispIdAttribute(0x600301ab)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadCounter([In()] short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo ObjVersion..
        ///</summary>
        [DispIdAttribute(0x600301ac)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string ObjVersion();
        
        /// <summary>
        ///Proxy per il metodo DTHP..
        ///</summary>
        [DispIdAttribute(0x600301bb)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int DTHP([In(), MarshalAs(UnmanagedType.BStr)] string Address, [In(), Out()] ref short NumReg, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        ///Proxy per il metodo HP_ReadIO..
        ///</summary>
        [DispIdAttribute(0x600301bc)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        Flag HP_ReadIO([In()] short Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo XML..
        ///</summary>
        [DispIdAttribute(0x600301c6)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string XML([In(), MarshalAs(UnmanagedType.BStr)] string Registry, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Root, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string key, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Section, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In(), Out(), Optional(), DefaultParameterValue("*"), MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        ///Proxy per il metodo BufferCount..
        ///</summary>
        [DispIdAttribute(0x600301d9)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        float BufferCount([In()] int Buffer, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo CallFilter..
        ///</summary>
        [DispIdAttribute(0x600301db)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CallFilter([In(), Optional(), DefaultParameterValue(((int)(10)))] int Pause);
        
        /// <summary>
        ///Proxy per il metodo ReadDaikinMode..
        ///</summary>
        [DispIdAttribute(0x600301e6)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadDaikinMode([In()] short Index, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo HP_ReadConfiguration..
        ///</summary>
        [DispIdAttribute(0x600301f1)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HP_ReadConfiguration([In()] int Command, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo HP_WriteConfiguration..
        ///</summary>
        [DispIdAttribute(0x600301f2)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HP_WriteConfiguration([In()] int Command, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo HP_ReadChrono..
        ///</summary>
        [DispIdAttribute(0x600301f3)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HP_ReadChrono([In()] short DayWeek, [In(), Out()] ref short Master, [In(), Out()] ref short Node, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo HP_WriteChrono..
        ///</summary>
        [DispIdAttribute(0x600301f4)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HP_WriteChrono([In()] short Master, [In(), Out()] ref short Node, [In(), Out()] ref short Group, [In(), Out()] ref short Hour1, [In(), Out()] ref short Hour2, [In(), Out()] ref short Hour3, [In(), Out()] ref short Hour4, [In(), Out()] ref short Hour5, [In(), Out()] ref short Hour6, [In(), Out()] ref short Hour7, [In(), Out()] ref short Hour8, [In(), Out()] ref short DayWeek, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo ResetOneInputIO..
        ///</summary>
        [DispIdAttribute(0x600301f5)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ResetOneInputIO([In()] short Num_Inp, [In(), Out()] ref short MasterIO, [In(), Out()] ref short SlaveIO, [In(), Out()] ref bool IS_Slave, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo DMX_SetValue..
        ///</summary>
        [DispIdAttribute(0x60030200)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DMX_SetValue([In()] byte Mode, [In(), Out()] ref short Channel, [In(), Out()] ref short Value, [In(), Out()] ref short Delay1, [In(), Out()] ref short Delay2, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional()] ref bool Attended, [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo DMX_ReadValue..
        ///</summary>
        [DispIdAttribute(0x60030201)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DMX_ReadValue([In()] byte Mode, [In(), Out()] ref short Channel, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo DMX_ReadDefaultValue..
        ///</summary>
        [DispIdAttribute(0x60030202)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DMX_ReadDefaultValue([In()] byte Mode, [In(), Out()] ref short Channel, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo DMX_WriteDefaultValue..
        ///</summary>
        [DispIdAttribute(0x60030203)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DMX_WriteDefaultValue([In()] byte Mode, [In(), Out()] ref short Channel, [In(), Out()] ref byte Value, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo DMX_Reset..
        ///</summary>
        [DispIdAttribute(0x60030204)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DMX_Reset([In()] short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo WriteValue..
        ///</summary>
        [DispIdAttribute(0x6003020f)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteValue([In()] int XC_Code, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Data, [In(), Out()] ref int Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo ReadValue..
        ///</summary>
        [DispIdAttribute(0x60030210)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadValue([In()] int XC_Code, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Data, [In(), Out()] ref int Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo WordDecode..
        ///</summary>
        [DispIdAttribute(0x60030211)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        Flag WordDecode([In()] int WordValue);
        
        /// <summary>
        ///Proxy per il metodo Enabled_Phone..
        ///</summary>
        [DispIdAttribute(0x6003021c)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Enabled_Phone([In(), MarshalAs(UnmanagedType.BStr)] string NPhone, [In(), Out()] ref short Activity, [In(), Out()] ref int VAddress, [In(), Out()] ref short Svr, [In(), Out(), Optional(), DefaultParameterValue(((short)(5)))] ref short Master, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo DeleteGsmLog..
        ///</summary>
        [DispIdAttribute(0x6003021d)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DeleteGsmLog([In()] int Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In(), Out(), Optional()] ref bool MasterHP);
        
        /// <summary>
        ///Proxy per il metodo ReadGsmLog..
        ///</summary>
        [DispIdAttribute(0x6003021e)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadGsmLog([In()] int Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In(), Out(), Optional()] ref bool MasterHP, [In(), Out(), Optional(), DefaultParameterValue(65535)] ref int NumLog);
        
        /// <summary>
        ///Proxy per il metodo CheckPhone..
        ///</summary>
        [DispIdAttribute(0x6003021f)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CheckPhone([In(), MarshalAs(UnmanagedType.BStr)] string NPhone, [In(), Out()] ref int Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        ///Proxy per il metodo ReadPhone..
        ///</summary>
        [DispIdAttribute(0x60030220)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadPhone([In()] int Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        ///Proxy per il metodo DeleteAllPhone..
        ///</summary>
        [DispIdAttribute(0x60030221)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DeleteAllPhone([In()] int Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        ///Proxy per il metodo Log_Show..
        ///</summary>
        [DispIdAttribute(0x60030222)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Log_Show([In(), MarshalAs(UnmanagedType.BStr)] string NameFile, [In(), Out(), Optional()] ref byte MyMonth, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string MyYear, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string RootData);
        
        /// <summary>
        ///Proxy per il metodo Send_SMS_HP..
        ///</summary>
        [DispIdAttribute(0x6003022a)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Send_SMS_HP([In(), MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Msg, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo WordToInteger..
        ///</summary>
        [DispIdAttribute(0x60030235)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int WordToInteger([In()] int Valore);
        
        /// <summary>
        ///Proxy per il metodo IntegertoWord..
        ///</summary>
        [DispIdAttribute(0x60030236)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int IntegertoWord([In()] int Value);
        
        /// <summary>
        ///Proxy per il metodo Enabled_PhonePass..
        ///</summary>
        [DispIdAttribute(0x60030241)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Enabled_PhonePass([In(), MarshalAs(UnmanagedType.BStr)] string NPhone, [In(), Out()] ref short Activity, [In(), Out()] ref short TimeFrame, [In(), Out()] ref int VAddress, [In(), Out()] ref short Svr, [In(), Out(), Optional(), DefaultParameterValue(((short)(5)))] ref short Master, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo Read_Band..
        ///</summary>
        [DispIdAttribute(0x6003024c)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Read_Band([In()] short NBand, [In(), Out()] ref int Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo Set_Band..
        ///</summary>
        [DispIdAttribute(0x6003024d)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_Band([In()] short NBand, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In(), Out()] ref short Address, [In(), Out()] ref short Svr, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo DALI_OnOff_Ballast..
        ///</summary>
        [DispIdAttribute(0x60030258)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DALI_OnOff_Ballast([In()] short Master, [In(), Out()] ref short Line, [In(), Out()] ref short Ballast, [In(), Out()] ref short Value, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo DALI_OnOff_Group..
        ///</summary>
        [DispIdAttribute(0x60030259)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DALI_OnOff_Group([In()] short Master, [In(), Out()] ref short Line, [In(), Out()] ref short Group, [In(), Out()] ref short Value, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo DALI_Dimmer_Ballast..
        ///</summary>
        [DispIdAttribute(0x6003025a)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Ballast([In()] short Master, [In(), Out()] ref short Line, [In(), Out()] ref short Ballast, [In(), Out()] ref byte level, [In(), Out()] ref byte Fade, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo DALI_Dimmer_Group..
        ///</summary>
        [DispIdAttribute(0x6003025b)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Group([In()] short Master, [In(), Out()] ref short Line, [In(), Out()] ref short Group, [In(), Out()] ref byte level, [In(), Out()] ref byte Fade, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo DALI_Go_To_Scene..
        ///</summary>
        [DispIdAttribute(0x6003025c)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DALI_Go_To_Scene([In()] short Master, [In(), Out()] ref System.Array SceneL1, [In(), Out()] ref System.Array SceneL2, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo HP_ReadStatusDALI..
        ///</summary>
        [DispIdAttribute(0x6003025d)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HP_ReadStatusDALI([In()] short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo FillPacket..
        ///</summary>
        [DispIdAttribute(0x60030270)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string FillPacket([In(), Out()] ref short Master, [In(), Out()] ref short Node, [In(), Out()] ref bool PacWrite, [In(), Out()] ref int Cmd, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string subCmd);
        
        /// <summary>
        ///Proxy per il metodo Set_Digital_AV..
        ///</summary>
        [DispIdAttribute(0x6003027b)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_Digital_AV([In()] short Master, [In(), Out()] ref short Zone, [In(), Out()] ref int Value, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo Read_Digital_AV..
        ///</summary>
        [DispIdAttribute(0x6003027c)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Read_Digital_AV([In()] short Master, [In(), Out()] ref short Zone, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo Set_Analog_AV..
        ///</summary>
        [DispIdAttribute(0x6003027d)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_Analog_AV([In()] short Master, [In(), Out()] ref short Zone, [In(), Out()] ref short Command, [In(), Out()] ref int Value, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo Read_Analog_AV..
        ///</summary>
        [DispIdAttribute(0x6003027e)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Read_Analog_AV([In()] short Master, [In(), Out()] ref short Zone, [In(), Out()] ref short Command, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo Set_Scenery_AV..
        ///</summary>
        [DispIdAttribute(0x6003027f)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_Scenery_AV([In()] short Master, [In(), Out()] ref short Scenery, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo IR_Command_AV..
        ///</summary>
        [DispIdAttribute(0x60030280)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void IR_Command_AV([In()] short Master, [In(), Out()] ref System.Array IR_Command, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo Reset_AV..
        ///</summary>
        [DispIdAttribute(0x6003028b)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Reset_AV([In()] short Master, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo VirtualCpu_Address..
        ///</summary>
        [DispIdAttribute(0x6003029b)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int VirtualCpu_Address([In()] short CPU_Address, [In(), Out()] ref short Master, [In(), Out()] ref short Node, [In(), Out()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo StandbySvr..
        ///</summary>
        [DispIdAttribute(0x6003029e)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool StandbySvr([In(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Value, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        ///Proxy per il metodo Status..
        ///</summary>
        [DispIdAttribute(0x600302a9)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Status([In()] short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        ///Proxy per il metodo WriteBit..
        ///</summary>
        [DispIdAttribute(0x600302b9)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int WriteBit([In()] int Register, [In(), Out()] ref byte Bit, [In(), Out()] ref bool Value, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        ///Proxy per il metodo SendFillPacked..
        ///</summary>
        [DispIdAttribute(0x600302c7)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SendFillPacked([In()] short Master, [In(), Out()] ref short Node, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out()] ref short Cmd, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In(), Out()] ref bool SendWrite, [In(), Out(), Optional(), DefaultParameterValue("pippo"), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo SendEnabled..
        ///</summary>
        [DispIdAttribute(0x600302d2)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SendEnabled([In()] short Master, [In(), Out()] ref short Node, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo Service_Email..
        ///</summary>
        [DispIdAttribute(0x600302e4)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Service_Email([In(), MarshalAs(UnmanagedType.BStr)] string Address, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Subject, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Msg, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Attachment, [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo Read_BandPhonePass..
        ///</summary>
        [DispIdAttribute(0x600302ef)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Read_BandPhonePass([In()] short Master, [In(), Out()] ref short NBand, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        ///Proxy per il metodo Set_BandPhonePass..
        ///</summary>
        [DispIdAttribute(0x600302f0)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_BandPhonePass([In()] short Master, [In(), Out()] ref short NBand, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
    }
}
