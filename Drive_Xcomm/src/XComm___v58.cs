namespace Drive_Xcomm
{
    using System;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Drive_Xcomm Objects version 1.82.0.0, Interop [Interface: XComm___v58]
    /// </summary>
    [ComImport()]
    [Guid("F4A98275-2A0D-4ECA-94AB-B8B7D67870CD")]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface XComm___v58
    {

        #region Propriet

        /// <summary>
        /// DisabledServer
        /// </summary>
        [DispId(unchecked((int)0x68030000))]
        bool DisabledServer { [DispId(unchecked((int)0x68030000))] get; [param: In] [DispId(unchecked((int)0x68030000))] set; }

        #endregion

        #region Methods

        /// <summary>
        /// Enabled_Card
        /// </summary>
        [DispId(0x60030006)]
        void Enabled_Card([In] int NCard, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [Out, In, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr, [Out, In, Optional] ref short Delay);

        /// <summary>
        /// ReadCard
        /// </summary>
        [DispId(0x60030007)]
        void ReadCard([In] int VAddress, [Out, In] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// ConnectSRV
        /// </summary>
        [DispId(0x60030008)]
        bool ConnectSRV();

        /// <summary>
        /// ConnectWS
        /// </summary>
        [DispId(0x60030009)]
        bool ConnectWS();

        /// <summary>
        /// Send_SMS
        /// </summary>
        [DispId(0x6003000F)]
        void Send_SMS([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Msg, [Out, In] ref short Srv, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Send_E_Mail
        /// </summary>
        [DispId(0x60030010)]
        void Send_E_Mail([In, MarshalAs(UnmanagedType.BStr)] string Address, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Msg, [Out, In] ref short Srv, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Send_Fax
        /// </summary>
        [DispId(0x60030011)]
        void Send_Fax([In, MarshalAs(UnmanagedType.BStr)] string FaxNumber, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Msg, [Out, In] ref short Srv, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// LocalVoice
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x60030017)]
        object LocalVoice([In, MarshalAs(UnmanagedType.BStr)] string Msg, [Out, In, Optional] ref short Voice);

        /// <summary>
        /// VoiceOnTheNet
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x60030018)]
        object VoiceOnTheNet([In, MarshalAs(UnmanagedType.BStr)] string Msg, [Out, In, Optional] ref short Voice);

        /// <summary>
        /// WriteSocket
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x6003001F)]
        object WriteSocket([In, MarshalAs(UnmanagedType.BStr)] string IP, [Out, In] ref int Port, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Msg, [Out, In, Optional] ref short Srv);

        /// <summary>
        /// SendPassword
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60030026)]
        string SendPassword([In, MarshalAs(UnmanagedType.BStr)] string Pass);

        /// <summary>
        /// ReadNumTransAux
        /// </summary>
        [DispId(0x6003002D)]
        void ReadNumTransAux([In] short VAddress, [In, Out] ref short Srv);

        /// <summary>
        /// ReadLogCard
        /// </summary>
        [DispId(0x6003002E)]
        void ReadLogCard([In] int VAddress, [In, Out] ref int Srv);

        /// <summary>
        /// DeleteAllMemoryAux
        /// </summary>
        [DispId(0x6003002F)]
        void DeleteAllMemoryAux([In] int VAddress, [In, Out] ref int Srv, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// MaxSrv
        /// </summary>
        [DispId(0x60030037)]
        short MaxSrv();

        /// <summary>
        /// MaxPlc
        /// </summary>
        [DispId(0x60030038)]
        short MaxPlc();

        /// <summary>
        /// PlcType
        /// </summary>
        [DispId(0x60030039)]
        int PlcType([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// DT
        /// </summary>
        [DispId(0x6003003A)]
        int DT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool ShortDt, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// WK0
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x6003003B)]
        string WK0([In] short Address, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// PLC_IN
        /// </summary>
        [DispId(0x6003003E)]
        bool PLC_IN([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// PLC_OUT
        /// </summary>
        [DispId(0x6003003F)]
        bool PLC_OUT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// WR
        /// </summary>
        [DispId(0x60030042)]
        bool WR([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// SV
        /// </summary>
        [DispId(0x60030043)]
        int SV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// EV
        /// </summary>
        [DispId(0x60030044)]
        int EV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// WK1
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60030045)]
        string WK1([In] short Address, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// MX
        /// </summary>
        [DispId(0x60030046)]
        bool MX([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// MY
        /// </summary>
        [DispId(0x60030047)]
        bool MY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// IH
        /// </summary>
        [DispId(0x60030048)]
        bool IH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// OH
        /// </summary>
        [DispId(0x60030049)]
        bool OH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// WL
        /// </summary>
        [DispId(0x6003004C)]
        bool WL([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// LDT
        /// </summary>
        [DispId(0x6003004D)]
        int LDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool ShortDt, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// K0
        /// </summary>
        [DispId(0x6003004E)]
        bool K0([In] short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// K1
        /// </summary>
        [DispId(0x6003004F)]
        bool K1([In] short Ind, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// DataPoint
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x6003005F)]
        string DataPoint([In, MarshalAs(UnmanagedType.BStr)] string Point, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Send_Log
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x6003006F)]
        string Send_Log([In, MarshalAs(UnmanagedType.BStr)] string Msg);

        /// <summary>
        /// MaxEny
        /// </summary>
        [DispId(0x60030077)]
        short MaxEny();

        /// <summary>
        /// EnergyData
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60030080)]
        string EnergyData([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// AuxEnergy
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60030081)]
        string AuxEnergy([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// CPU_Address
        /// </summary>
        [DispId(0x60030082)]
        short CPU_Address([In] short Address, [In, Out] ref short Srv);

        /// <summary>
        /// Local_card
        /// </summary>
        [DispId(0x6003008A)]
        short Local_card([In, MarshalAs(UnmanagedType.BStr)] string Num_card, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string level, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Data, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Ora, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string XData1, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string XData2);

        /// <summary>
        /// Set_Fasce
        /// </summary>
        [DispId(0x6003008B)]
        void Set_Fasce([In] short Num_Fascia, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Inizio, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Fine, [Out, In] ref short Address, [Out, In] ref short Svr, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Busy
        /// </summary>
        [DispId(0x60030093)]
        void Busy([In] int Code, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Data);

        /// <summary>
        /// FrameCapture
        /// </summary>
        [DispId(0x60030094)]
        void FrameCapture([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [In, Out, Optional] ref short Srv);

        /// <summary>
        /// VideoCapture
        /// </summary>
        [DispId(0x60030095)]
        void VideoCapture([In] short TimeRecorder, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In, Out, Optional] ref short Srv);

        /// <summary>
        /// SetUpperLimit
        /// </summary>
        [DispId(0x60030096)]
        void SetUpperLimit([In] short Value, [In, Out, Optional] ref short Srv);

        /// <summary>
        /// SetLowerLimit
        /// </summary>
        [DispId(0x60030097)]
        void SetLowerLimit([In] short Value, [In, Out, Optional] ref short Srv);

        /// <summary>
        /// MyVideo
        /// </summary>
        [DispId(0x60030098)]
        void MyVideo([In] int Destination, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In, Out, Optional] ref short Srv);

        /// <summary>
        /// VirtualAddress
        /// </summary>
        [DispId(0x6003009E)]
        int VirtualAddress([In] short CPU_Address, [In, Out] ref short Srv);

        /// <summary>
        /// TaskTime
        /// </summary>
        [DispId(0x600300A3)]
        float TaskTime([In] int Process, [In, Out] ref short Srv);

        /// <summary>
        /// SysCnf
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600300A4)]
        string SysCnf([In, MarshalAs(UnmanagedType.BStr)] string Command);

        /// <summary>
        /// MSV
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600300B1)]
        string MSV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// MEV
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600300B2)]
        string MEV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// ResetInput
        /// </summary>
        [DispId(0x600300BA)]
        void ResetInput([In] short Ind, [In, Out] ref short Srv, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// SetLedPRX
        /// </summary>
        [DispId(0x600300C2)]
        void SetLedPRX([In] short ValueLed, [Out, In] ref short ValueBuzzer, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// ResetOneInput
        /// </summary>
        [DispId(0x600300CA)]
        void ResetOneInput([In] short Num_Inp, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// WriteDSPBuzzer
        /// </summary>
        [DispId(0x600300D2)]
        void WriteDSPBuzzer([In, MarshalAs(UnmanagedType.BStr)] string Value, [Out, In] ref short TimeOFF, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// WriteDSPBackLight
        /// </summary>
        [DispId(0x600300D3)]
        void WriteDSPBackLight([In, MarshalAs(UnmanagedType.BStr)] string Value, [Out, In] ref short TimeOFF, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// DSPWriteMsg
        /// </summary>
        [DispId(0x600300D4)]
        void DSPWriteMsg([In, MarshalAs(UnmanagedType.BStr)] string Msg, [Out, In] ref short Num_Line, [Out, In] ref short LineMode, [Out, In] ref short BuzzMode, [Out, In] ref short BuzzTime, [Out, In] ref short LedMode, [Out, In] ref short LedTime, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// DSPWrite3Msg
        /// </summary>
        [DispId(0x600300D5)]
        void DSPWrite3Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [Out, In] ref short LineMode, [Out, In] ref short BuzzMode, [Out, In] ref short BuzzTime, [Out, In] ref short LedMode, [Out, In] ref short LedTime, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// DSPWrite4Msg
        /// </summary>
        [DispId(0x600300D6)]
        void DSPWrite4Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [Out, In] ref short LineMode, [Out, In] ref short BuzzMode, [Out, In] ref short BuzzTime, [Out, In] ref short LedMode, [Out, In] ref short LedTime, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// ReadDisplay
        /// </summary>
        [DispId(0x600300D7)]
        void ReadDisplay([In] short Ind, [Out, In] ref short Srv, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// ResetButtonDSP
        /// </summary>
        [DispId(0x600300DF)]
        void ResetButtonDSP([In] short Button, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// SysCnfAux
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600300F0)]
        string SysCnfAux([In, MarshalAs(UnmanagedType.BStr)] string Command, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// SysCnfPlc
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600300F1)]
        string SysCnfPlc([In, MarshalAs(UnmanagedType.BStr)] string Command, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// ProcessName
        /// </summary>
        [DispId(0x600300F2)]
        void ProcessName([In, MarshalAs(UnmanagedType.BStr)] string Name);

        /// <summary>
        /// SetAllOutput
        /// </summary>
        [DispId(0x600300FA)]
        void SetAllOutput([In, Out, MarshalAs(UnmanagedType.BStr)] ref string WordOut, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// SubCode
        /// </summary>
        [DispId(0x600300FB)]
        void SubCode([In] int Code, [Out, In] ref short Ind, [Out, In] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// ReadLogCassaforte
        /// </summary>
        [DispId(0x600300FC)]
        void ReadLogCassaforte([In] short Value, [Out, In] ref short Ind, [Out, In] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// WriteCard
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60030112)]
        string WriteCard([In] int CodeImp, [Out, In] ref int CardNum, [Out, In] ref short level, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string DateScad, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string HourScad, [Out, In] ref short Timeframes, [In, Out, Optional] ref int Data1, [In, Out, Optional] ref int Data2);

        /// <summary>
        /// WriteValidCode
        /// </summary>
        [DispId(0x6003011B)]
        void WriteValidCode([In] int CodeA, [Out, In] ref short LivA, [Out, In] ref short Ind, [Out, In] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Out, In, Optional] ref int CodeB, [In, Out, Optional] ref short LivB);

        /// <summary>
        /// MDT
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60030126)]
        string MDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string value1, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string value2, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string value3, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value4, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value5, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value6, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value7, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value8);

        /// <summary>
        /// SetOutPrx
        /// </summary>
        [DispId(0x6003012F)]
        void SetOutPrx([In] int Value, [Out, In] ref short Ind, [Out, In] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// WY
        /// </summary>
        [DispId(0x6003013E)]
        bool WY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// ByteDecode
        /// </summary>
        [DispId(0x60030147)]
        byte ByteDecode([In, MarshalAs(UnmanagedType.BStr)] string CodeByte);

        /// <summary>
        /// CommandScene
        /// </summary>
        [DispId(0x60030150)]
        void CommandScene([In, MarshalAs(UnmanagedType.BStr)] string Value, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// ReadDimmer
        /// </summary>
        [DispId(0x60030151)]
        void ReadDimmer([In] short Ind, [Out, In] ref short Srv);

        /// <summary>
        /// WriteDimmer
        /// </summary>
        [DispId(0x60030152)]
        void WriteDimmer([In] short Register, [Out, In] ref short Value, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// StartServer
        /// </summary>
        [DispId(0x6003015B)]
        void StartServer();

        /// <summary>
        /// StartWorkstation
        /// </summary>
        [DispId(0x6003015C)]
        void StartWorkstation();

        /// <summary>
        /// SerchApp
        /// </summary>
        [DispId(0x6003015D)]
        int SerchApp([In, MarshalAs(UnmanagedType.BStr)] string myName, [Out, In] ref bool ISActive);

        /// <summary>
        /// LockMouse
        /// </summary>
        [DispId(0x60030177)]
        void LockMouse([Out, In, MarshalAs(UnmanagedType.IDispatch)] ref object lForm);

        /// <summary>
        /// UnlockMouse
        /// </summary>
        [DispId(0x60030178)]
        void UnlockMouse();

        /// <summary>
        /// Ext_Process_Flag
        /// </summary>
        [DispId(0x60030189)]
        bool Ext_Process_Flag([In] short Flag, [Out, In] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// WriteEnabledCnfDSP
        /// </summary>
        [DispId(0x60030192)]
        void WriteEnabledCnfDSP([In, MarshalAs(UnmanagedType.BStr)] string Value, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// WriteDSPSetting
        /// </summary>
        [DispId(0x60030193)]
        void WriteDSPSetting([In, MarshalAs(UnmanagedType.BStr)] string Code, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// MultimediaPlayer
        /// </summary>
        [DispId(0x6003019C)]
        void MultimediaPlayer([In, MarshalAs(UnmanagedType.BStr)] string Cmd, [Out, In] ref short Id, [Out, In] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// IntSyswin
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x6003019E)]
        string IntSyswin([In] short key, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string name1, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string name2, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// CounterIn1
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600301A8)]
        string CounterIn1([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// CounterIn2
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600301A9)]
        string CounterIn2([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// CounterIn3
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600301AA)]
        string CounterIn3([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// ReadCounter
        /// </summary>
        [DispId(0x600301AB)]
        void ReadCounter([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// ObjVersion
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600301AC)]
        string ObjVersion();

        /// <summary>
        /// DTHP
        /// </summary>
        [DispId(0x600301BB)]
        int DTHP([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short NumReg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// HP_ReadIO
        /// </summary>
        [DispId(0x600301BC)]
        Drive_Xcomm.Flag HP_ReadIO([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// XML
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600301C6)]
        string XML([In, MarshalAs(UnmanagedType.BStr)] string Registry, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Root, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string key, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Section, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In, Out, Optional, DefaultParameterValue("*"), MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// BufferCount
        /// </summary>
        [DispId(0x600301D9)]
        float BufferCount([In] int Buffer, [Out, In] ref short Ind, [Out, In] ref short Srv);

        /// <summary>
        /// CallFilter
        /// </summary>
        [DispId(0x600301DB)]
        void CallFilter([In, Optional, DefaultParameterValue(10)] int Pause);

        /// <summary>
        /// ReadDaikinMode
        /// </summary>
        [DispId(0x600301E6)]
        void ReadDaikinMode([In] short Index, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// HP_ReadConfiguration
        /// </summary>
        [DispId(0x600301F1)]
        void HP_ReadConfiguration([In] int Command, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Value, [Out, In] ref short Ind, [Out, In] ref short Srv);

        /// <summary>
        /// HP_WriteConfiguration
        /// </summary>
        [DispId(0x600301F2)]
        void HP_WriteConfiguration([In] int Command, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Value, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// HP_ReadChrono
        /// </summary>
        [DispId(0x600301F3)]
        void HP_ReadChrono([In] short DayWeek, [Out, In] ref short Master, [Out, In] ref short Node, [Out, In] ref short Ind, [Out, In] ref short Srv);

        /// <summary>
        /// HP_WriteChrono
        /// </summary>
        [DispId(0x600301F4)]
        void HP_WriteChrono([In] short Master, [Out, In] ref short Node, [Out, In] ref short Group, [Out, In] ref short Hour1, [Out, In] ref short Hour2, [Out, In] ref short Hour3, [Out, In] ref short Hour4, [Out, In] ref short Hour5, [Out, In] ref short Hour6, [Out, In] ref short Hour7, [Out, In] ref short Hour8, [Out, In] ref short DayWeek, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// ResetOneInputIO
        /// </summary>
        [DispId(0x600301F5)]
        void ResetOneInputIO([In] short Num_Inp, [Out, In] ref short MasterIO, [Out, In] ref short SlaveIO, [Out, In] ref bool IS_Slave, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// DMX_SetValue
        /// </summary>
        [DispId(0x60030200)]
        void DMX_SetValue([In] byte Mode, [Out, In] ref short Channel, [Out, In] ref short Value, [Out, In] ref short Delay1, [Out, In] ref short Delay2, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, Optional] ref bool Attended, [Out, In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// DMX_ReadValue
        /// </summary>
        [DispId(0x60030201)]
        void DMX_ReadValue([In] byte Mode, [Out, In] ref short Channel, [Out, In] ref short Ind, [Out, In] ref short Srv);

        /// <summary>
        /// DMX_ReadDefaultValue
        /// </summary>
        [DispId(0x60030202)]
        void DMX_ReadDefaultValue([In] byte Mode, [Out, In] ref short Channel, [Out, In] ref short Ind, [Out, In] ref short Srv);

        /// <summary>
        /// DMX_WriteDefaultValue
        /// </summary>
        [DispId(0x60030203)]
        void DMX_WriteDefaultValue([In] byte Mode, [Out, In] ref short Channel, [Out, In] ref byte Value, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// DMX_Reset
        /// </summary>
        [DispId(0x60030204)]
        void DMX_Reset([In] short Ind, [Out, In] ref short Srv, [Out, In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// WriteValue
        /// </summary>
        [DispId(0x6003020F)]
        void WriteValue([In] int XC_Code, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Data, [Out, In] ref int Ind, [Out, In] ref short Srv, [Out, In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// ReadValue
        /// </summary>
        [DispId(0x60030210)]
        void ReadValue([In] int XC_Code, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Data, [Out, In] ref int Ind, [Out, In] ref short Srv, [Out, In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// WordDecode
        /// </summary>
        [DispId(0x60030211)]
        Drive_Xcomm.Flag WordDecode([In] int WordValue);

        /// <summary>
        /// Enabled_Phone
        /// </summary>
        [DispId(0x6003021C)]
        void Enabled_Phone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [Out, In] ref short Activity, [Out, In] ref int VAddress, [Out, In] ref short Svr, [Out, In, Optional, DefaultParameterValue((short)5)] ref short Master, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// DeleteGsmLog
        /// </summary>
        [DispId(0x6003021D)]
        void DeleteGsmLog([In] int Ind, [Out, In] ref short Srv, [Out, In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Out, In, Optional] ref bool MasterHP);

        /// <summary>
        /// ReadGsmLog
        /// </summary>
        [DispId(0x6003021E)]
        void ReadGsmLog([In] int Ind, [Out, In] ref short Srv, [Out, In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Out, In, Optional] ref bool MasterHP, [Out, In, Optional, DefaultParameterValue(65535)] ref int NumLog);

        /// <summary>
        /// CheckPhone
        /// </summary>
        [DispId(0x6003021F)]
        void CheckPhone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [Out, In] ref int Ind, [Out, In] ref short Srv, [Out, In, Optional, DefaultParameterValue((short)0)] ref short MasterHP);

        /// <summary>
        /// ReadPhone
        /// </summary>
        [DispId(0x60030220)]
        void ReadPhone([In] int Ind, [Out, In] ref short Srv, [Out, In, Optional, DefaultParameterValue((short)0)] ref short MasterHP);

        /// <summary>
        /// DeleteAllPhone
        /// </summary>
        [DispId(0x60030221)]
        void DeleteAllPhone([In] int Ind, [Out, In] ref short Srv, [Out, In, Optional, DefaultParameterValue((short)0)] ref short MasterHP);

        /// <summary>
        /// Log_Show
        /// </summary>
        [DispId(0x60030222)]
        void Log_Show([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [In, Out, Optional] ref byte MyMonth, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string MyYear, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string RootData);

        /// <summary>
        /// Send_SMS_HP
        /// </summary>
        [DispId(0x6003022A)]
        void Send_SMS_HP([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Msg, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// WordToInteger
        /// </summary>
        [DispId(0x60030235)]
        int WordToInteger([In] int Valore);

        /// <summary>
        /// IntegertoWord
        /// </summary>
        [DispId(0x60030236)]
        int IntegertoWord([In] int Value);

        /// <summary>
        /// Enabled_PhonePass
        /// </summary>
        [DispId(0x60030241)]
        void Enabled_PhonePass([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [Out, In] ref short Activity, [Out, In] ref short TimeFrame, [Out, In] ref int VAddress, [Out, In] ref short Svr, [Out, In, Optional, DefaultParameterValue((short)5)] ref short Master, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Read_Band
        /// </summary>
        [DispId(0x6003024C)]
        void Read_Band([In] short NBand, [Out, In] ref int Ind, [Out, In] ref short Srv, [Out, In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Set_Band
        /// </summary>
        [DispId(0x6003024D)]
        void Set_Band([In] short NBand, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [Out, In] ref short Address, [Out, In] ref short Svr, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// DALI_OnOff_Ballast
        /// </summary>
        [DispId(0x60030258)]
        void DALI_OnOff_Ballast([In] short Master, [Out, In] ref short Line, [Out, In] ref short Ballast, [Out, In] ref short Value, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// DALI_OnOff_Group
        /// </summary>
        [DispId(0x60030259)]
        void DALI_OnOff_Group([In] short Master, [Out, In] ref short Line, [Out, In] ref short Group, [Out, In] ref short Value, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// DALI_Dimmer_Ballast
        /// </summary>
        [DispId(0x6003025A)]
        void DALI_Dimmer_Ballast([In] short Master, [Out, In] ref short Line, [Out, In] ref short Ballast, [Out, In] ref byte level, [Out, In] ref byte Fade, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// DALI_Dimmer_Group
        /// </summary>
        [DispId(0x6003025B)]
        void DALI_Dimmer_Group([In] short Master, [Out, In] ref short Line, [Out, In] ref short Group, [Out, In] ref byte level, [Out, In] ref byte Fade, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// DALI_Go_To_Scene
        /// </summary>
        [DispId(0x6003025C)]
        void DALI_Go_To_Scene([In] short Master, [Out, In] ref Array SceneL1, [Out, In] ref Array SceneL2, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// HP_ReadStatusDALI
        /// </summary>
        [DispId(0x6003025D)]
        void HP_ReadStatusDALI([In] short Ind, [Out, In] ref short Srv);

        /// <summary>
        /// FillPacket
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60030270)]
        string FillPacket([Out, In] ref short Master, [Out, In] ref short Node, [Out, In] ref bool PacWrite, [Out, In] ref int Cmd, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string subCmd);

        /// <summary>
        /// Set_Digital_AV
        /// </summary>
        [DispId(0x6003027B)]
        void Set_Digital_AV([In] short Master, [Out, In] ref short Zone, [Out, In] ref int Value, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Read_Digital_AV
        /// </summary>
        [DispId(0x6003027C)]
        void Read_Digital_AV([In] short Master, [Out, In] ref short Zone, [Out, In] ref short Ind, [Out, In] ref short Srv);

        /// <summary>
        /// Set_Analog_AV
        /// </summary>
        [DispId(0x6003027D)]
        void Set_Analog_AV([In] short Master, [Out, In] ref short Zone, [Out, In] ref short Command, [Out, In] ref int Value, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Read_Analog_AV
        /// </summary>
        [DispId(0x6003027E)]
        void Read_Analog_AV([In] short Master, [Out, In] ref short Zone, [Out, In] ref short Command, [Out, In] ref short Ind, [Out, In] ref short Srv);

        /// <summary>
        /// Set_Scenery_AV
        /// </summary>
        [DispId(0x6003027F)]
        void Set_Scenery_AV([In] short Master, [Out, In] ref short Scenery, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// IR_Command_AV
        /// </summary>
        [DispId(0x60030280)]
        void IR_Command_AV([In] short Master, [Out, In] ref Array IR_Command, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Reset_AV
        /// </summary>
        [DispId(0x6003028B)]
        void Reset_AV([In] short Master, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// VirtualCpu_Address
        /// </summary>
        [DispId(0x6003029B)]
        int VirtualCpu_Address([In] short CPU_Address, [Out, In] ref short Master, [Out, In] ref short Node, [Out, In] ref short Srv);

        /// <summary>
        /// StandbySvr
        /// </summary>
        [DispId(0x6003029E)]
        bool StandbySvr([In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Status
        /// </summary>
        [DispId(0x600302A9)]
        void Status([In] short Ind, [Out, In] ref short Srv);

        /// <summary>
        /// WriteBit
        /// </summary>
        [DispId(0x600302B9)]
        int WriteBit([In] int Register, [Out, In] ref byte Bit, [Out, In] ref bool Value, [Out, In] ref short Ind, [Out, In] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// SendFillPacked
        /// </summary>
        [DispId(0x600302C7)]
        void SendFillPacked([In] short Master, [Out, In] ref short Node, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In] ref short Cmd, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string subCmd, [Out, In] ref bool SendWrite, [Out, In, Optional, DefaultParameterValue("pippo"), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// SendEnabled
        /// </summary>
        [DispId(0x600302D2)]
        void SendEnabled([In] short Master, [Out, In] ref short Node, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Service_Email
        /// </summary>
        [DispId(0x600302E4)]
        void Service_Email([In, MarshalAs(UnmanagedType.BStr)] string Address, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Subject, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Msg, [Out, In] ref short Srv, [Out, In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Attachment, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Read_BandPhonePass
        /// </summary>
        [DispId(0x600302EF)]
        void Read_BandPhonePass([In] short Master, [Out, In] ref short NBand, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Set_BandPhonePass
        /// </summary>
        [DispId(0x600302F0)]
        void Set_BandPhonePass([In] short Master, [Out, In] ref short NBand, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [Out, In] ref short Ind, [Out, In] ref short Srv, [Out, In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        #endregion
    }
}
