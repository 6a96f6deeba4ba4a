#pragma warning disable CS1591

namespace Drive_Xcomm
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// The GUID must equal the IID the COM object answers to in QueryInterface; if it does not,
    /// casting the object to this type throws InvalidCastException. FHidden only hides the
    /// interface from type-library browsers and does not change how calls are made. Do not insert,
    /// remove or reorder members, even where names look related. Early-bound calls map the n-th
    /// declared member (a property counts as two) to the n-th vtable slot after IDispatch's, so any
    /// shift sends calls to the wrong native method.
    /// </summary>
    [ComImport]
    [Guid("A05D6D8E-CD00-4403-84E4-76AFE2F8E815")]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface XComm___v29
    {
        /// <summary>
        /// A read-write property takes two vtable slots, getter first, then setter, and both share
        /// this one DispId. The setter's value is In only, so nothing is copied back. As with every
        /// bool in this interface, the COM default applies: the value crosses as a VARIANT_BOOL,
        /// where 0 is false.
        /// </summary>
        [DispId(1745027072)]
        bool DisabledServer { get; [param: In] set; }

        /// <summary>
        /// Pwr and Delay are marked Optional and sit after all required parameters. That order lets
        /// positional callers drop them from the right, and COM expects optional parameters to come
        /// last. Because the interface is ComImport, C# also lets callers leave out the ref keyword
        /// here; the compiler then passes temporaries, so values written back are lost.
        /// </summary>
        [DispId(1610809350)]
        void Enabled_Card([In] int NCard, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref short Delay);

        /// <summary>
        /// VAddress is [In] by value, so nothing the object does to it reaches the caller. Svr and
        /// Pwr are copied back into the caller's variables after the call returns.
        /// </summary>
        [DispId(1610809351)]
        void ReadCard([In] int VAddress, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes no arguments and returns the object's answer as a VARIANT_BOOL converted to bool.
        /// ConnectWS below has the same shape, under its own DispId and vtable slot.
        /// </summary>
        [DispId(1610809352)]
        bool ConnectSRV();

        [DispId(1610809353)]
        bool ConnectWS();

        /// <summary>
        /// Msg is passed by reference, so after the call the caller's string may hold whatever BSTR
        /// the object wrote back. Pass a copy when the original text must be kept. The same holds
        /// for Msg in Send_E_Mail and Send_Fax, which share this parameter layout.
        /// </summary>
        [DispId(1610809359)]
        void Send_SMS([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809360)]
        void Send_E_Mail([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809361)]
        void Send_Fax([In, MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// MarshalAs(Struct) on an object return means the result arrives as a VARIANT and is
        /// converted to a matching managed value: VT_EMPTY becomes null, VT_BSTR a string, VT_I4 a
        /// boxed int. Check the runtime type before casting. VoiceOnTheNet and WriteSocket return
        /// the same way.
        /// </summary>
        [DispId(1610809367)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object LocalVoice([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out, Optional] ref short Voice);

        [DispId(1610809368)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object VoiceOnTheNet([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out, Optional] ref short Voice);

        /// <summary>
        /// Port is an int by reference, so the caller's variable may be changed by the object. Srv
        /// is optional and trails the required parameters.
        /// </summary>
        [DispId(1610809375)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object WriteSocket([In, MarshalAs(UnmanagedType.BStr)] string IP, [In, Out] ref int Port, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out, Optional] ref short Srv);

        /// <summary>
        /// The BSTR result is converted to a managed string, and a null BSTR comes back as null.
        /// Pass is In only and is never written back.
        /// </summary>
        [DispId(1610809382)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SendPassword([In, MarshalAs(UnmanagedType.BStr)] string Pass);

        /// <summary>
        /// VAddress is a short here, while ReadCard and ReadLogCard take an int. Each declared type
        /// must match the native signature exactly, because no width conversion happens across a
        /// vtable call.
        /// </summary>
        [DispId(1610809389)]
        void ReadNumTransAux([In] short VAddress, [In, Out] ref short Srv);

        /// <summary>
        /// Srv is an int in this method and in DeleteAllMemoryAux, but a short in most other
        /// members. Code that stores Srv results from several of these methods must allow for both
        /// widths.
        /// </summary>
        [DispId(1610809390)]
        void ReadLogCard([In] int VAddress, [In, Out] ref int Srv);

        [DispId(1610809391)]
        void DeleteAllMemoryAux([In] int VAddress, [In, Out] ref int Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Returns a short directly with no arguments; MaxPlc and MaxEny share this shape.
        /// </summary>
        [DispId(1610809399)]
        short MaxSrv();

        [DispId(1610809400)]
        short MaxPlc();

        [DispId(1610809401)]
        int PlcType([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// ShortDt, Value and Code are optional; when supplied, all three can be overwritten by the
        /// object. ShortDt crosses as a VARIANT_BOOL like the other bools here. LDT below uses the
        /// identical parameter list under a different DispId.
        /// </summary>
        [DispId(1610809402)]
        int DT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool ShortDt, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Address is a short passed by value here, unlike the string Address taken by DT, PLC_IN
        /// and similar members. WK1 has the same shape without the Srv argument.
        /// </summary>
        [DispId(1610809403)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK0([In] short Address, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        [DispId(1610809406)]
        bool PLC_IN([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        [DispId(1610809407)]
        bool PLC_OUT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        [DispId(1610809410)]
        bool WR([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        [DispId(1610809411)]
        int SV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        [DispId(1610809412)]
        int EV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Unlike WK0, no Srv argument is passed, so only Value and Code can be written back.
        /// </summary>
        [DispId(1610809413)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK1([In] short Address, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        [DispId(1610809414)]
        bool MX([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        [DispId(1610809415)]
        bool MY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        [DispId(1610809416)]
        bool IH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        [DispId(1610809417)]
        bool OH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        [DispId(1610809420)]
        bool WL([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        [DispId(1610809421)]
        int LDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool ShortDt, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// K0 takes Srv by reference; K1 below drops it and keeps only the optional Value and Code.
        /// </summary>
        [DispId(1610809422)]
        bool K0([In] short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        [DispId(1610809423)]
        bool K1([In] short Ind, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Point is In only; only the optional Value and Code may be rewritten, and the BSTR result
        /// is returned as a string.
        /// </summary>
        [DispId(1610809439)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DataPoint([In, MarshalAs(UnmanagedType.BStr)] string Point, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        [DispId(1610809455)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string Send_Log([In, MarshalAs(UnmanagedType.BStr)] string Msg);

        [DispId(1610809463)]
        short MaxEny();

        [DispId(1610809472)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EnergyData([In] short Ind, [In, Out] ref short Srv);

        [DispId(1610809473)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string AuxEnergy([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        [DispId(1610809474)]
        short CPU_Address([In] short Address, [In, Out] ref short Srv);

        /// <summary>
        /// All four strings after Num_card are by reference and required, and XData1 and XData2 are
        /// optional. Any of them may be replaced on return, which is how several strings can come
        /// back from one call.
        /// </summary>
        [DispId(1610809482)]
        short Local_card([In, MarshalAs(UnmanagedType.BStr)] string Num_card, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Ora, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string XData1, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string XData2);

        /// <summary>
        /// Inizio and Fine are strings by reference, and Address here is a short by reference
        /// rather than an input value. Set_Band further down has the same layout under its own
        /// DispId.
        /// </summary>
        [DispId(1610809483)]
        void Set_Fasce([In] short Num_Fascia, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Fine, [In, Out] ref short Address, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809491)]
        void Busy([In] int Code, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Data);

        [DispId(1610809492)]
        void FrameCapture([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [In, Out, Optional] ref short Srv);

        [DispId(1610809493)]
        void VideoCapture([In] short TimeRecorder, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In, Out, Optional] ref short Srv);

        [DispId(1610809494)]
        void SetUpperLimit([In] short Value, [In, Out, Optional] ref short Srv);

        [DispId(1610809495)]
        void SetLowerLimit([In] short Value, [In, Out, Optional] ref short Srv);

        /// <summary>
        /// Destination is an int by value; NameFile may be rewritten by the object.
        /// </summary>
        [DispId(1610809496)]
        void MyVideo([In] int Destination, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In, Out, Optional] ref short Srv);

        [DispId(1610809502)]
        int VirtualAddress([In] short CPU_Address, [In, Out] ref short Srv);

        /// <summary>
        /// The result is a single-precision float (COM R4), so a value wider than float precision
        /// loses digits.
        /// </summary>
        [DispId(1610809507)]
        float TaskTime([In] int Process, [In, Out] ref short Srv);

        [DispId(1610809508)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnf([In, MarshalAs(UnmanagedType.BStr)] string Command);

        [DispId(1610809521)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MSV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        [DispId(1610809522)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MEV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        [DispId(1610809530)]
        void ResetInput([In] short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809538)]
        void SetLedPRX([In] short ValueLed, [In, Out] ref short ValueBuzzer, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809546)]
        void ResetOneInput([In] short Num_Inp, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809554)]
        void WriteDSPBuzzer([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809555)]
        void WriteDSPBackLight([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Every argument after Msg is by reference, so C# callers either pass variables or rely on
        /// the ComImport rule that lets them leave out ref; in that case the compiler passes
        /// temporaries and discards anything written back. DSPWrite3Msg and DSPWrite4Msg extend
        /// this list with two and three more message strings.
        /// </summary>
        [DispId(1610809556)]
        void DSPWriteMsg([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out] ref short Num_Line, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809557)]
        void DSPWrite3Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809558)]
        void DSPWrite4Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809559)]
        void ReadDisplay([In] short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809567)]
        void ResetButtonDSP([In] short Button, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809584)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfAux([In, MarshalAs(UnmanagedType.BStr)] string Command, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);

        [DispId(1610809585)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfPlc([In, MarshalAs(UnmanagedType.BStr)] string Command, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);

        [DispId(1610809586)]
        void ProcessName([In, MarshalAs(UnmanagedType.BStr)] string Name);

        /// <summary>
        /// WordOut, the first parameter, is by reference here, whereas in most neighbouring members
        /// the first parameter is In only.
        /// </summary>
        [DispId(1610809594)]
        void SetAllOutput([In, Out, MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809595)]
        void SubCode([In] int Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809596)]
        void ReadLogCassaforte([In] short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// CodeImp is the only In parameter. The other arguments may all be rewritten, and the BSTR
        /// result is returned separately. Data1 and Data2 are optional ints and must come last.
        /// </summary>
        [DispId(1610809618)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WriteCard([In] int CodeImp, [In, Out] ref int CardNum, [In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In, Out] ref short Timeframes, [In, Out, Optional] ref int Data1, [In, Out, Optional] ref int Data2);

        /// <summary>
        /// CodeB and LivB are optional and come after the optional Pwr, so a caller that supplies
        /// CodeB by position must also supply Pwr.
        /// </summary>
        [DispId(1610809627)]
        void WriteValidCode([In] int CodeA, [In, Out] ref short LivA, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref int CodeB, [In, Out, Optional] ref short LivB);

        /// <summary>
        /// The signature spans two source lines. value1, value2, Ind and Srv are required; Code and
        /// value3 through Value8 are optional, and each can be overwritten by the object.
        /// </summary>
        [DispId(1610809638)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code
            , [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string value3, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value4, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value5, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value6, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value7, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value8);

        [DispId(1610809647)]
        void SetOutPrx([In] int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809662)]
        bool WY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// CodeByte is In only, and the result crosses as an unsigned byte in the range 0 to 255.
        /// </summary>
        [DispId(1610809671)]
        byte ByteDecode([In, MarshalAs(UnmanagedType.BStr)] string CodeByte);

        [DispId(1610809680)]
        void CommandScene([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809681)]
        void ReadDimmer([In] short Ind, [In, Out] ref short Srv);

        [DispId(1610809682)]
        void WriteDimmer([In] short Register, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809691)]
        void StartServer();

        [DispId(1610809692)]
        void StartWorkstation();

        /// <summary>
        /// ISActive is a bool by reference, so the object can report a second result through it
        /// alongside the int return value.
        /// </summary>
        [DispId(1610809693)]
        int SerchApp([In, MarshalAs(UnmanagedType.BStr)] string myName, [In, Out] ref bool ISActive);

        /// <summary>
        /// MarshalAs(IDispatch) passes lForm as an IDispatch pointer. Because it is by reference,
        /// the object may hand back a different object in the caller's variable.
        /// </summary>
        [DispId(1610809719)]
        void LockMouse([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lForm);

        [DispId(1610809720)]
        void UnlockMouse();

        /// <summary>
        /// Flag is a short by value. Value is optional and may be rewritten, and the bool result is
        /// a converted VARIANT_BOOL.
        /// </summary>
        [DispId(1610809737)]
        bool Ext_Process_Flag([In] short Flag, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);

        [DispId(1610809746)]
        void WriteEnabledCnfDSP([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809747)]
        void WriteDSPSetting([In, MarshalAs(UnmanagedType.BStr)] string Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809756)]
        void MultimediaPlayer([In, MarshalAs(UnmanagedType.BStr)] string Cmd, [In, Out] ref short Id, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// All four strings after key are required by-reference arguments, so each one can be
        /// changed on return in addition to the BSTR result.
        /// </summary>
        [DispId(1610809758)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IntSyswin([In] short key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// CounterIn1, CounterIn2 and CounterIn3 share one shape: Ind by value, Srv by reference,
        /// and a string result.
        /// </summary>
        [DispId(1610809768)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn1([In] short Ind, [In, Out] ref short Srv);

        [DispId(1610809769)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn2([In] short Ind, [In, Out] ref short Srv);

        [DispId(1610809770)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn3([In] short Ind, [In, Out] ref short Srv);

        [DispId(1610809771)]
        void ReadCounter([In] short Ind, [In, Out] ref short Srv);

        [DispId(1610809772)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ObjVersion();

        /// <summary>
        /// Value declares a default of an empty string through DefaultParameterValue, so callers
        /// that omit it get that value rather than a missing marker. Code has no declared default.
        /// </summary>
        [DispId(1610809787)]
        int DTHP([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short NumReg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        [DispId(1610809788)]
        Flag HP_ReadIO([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Value defaults to the string "*" when omitted; that default is recorded in this
        /// interface's metadata and applied by callers binding through it.
        /// </summary>
        [DispId(1610809798)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string XML([In, MarshalAs(UnmanagedType.BStr)] string Registry, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Root, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Section, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In, Out, Optional, DefaultParameterValue("*"), MarshalAs(UnmanagedType.BStr)] ref string Value);

        [DispId(1610809817)]
        float BufferCount([In] int Buffer, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Pause is a C# optional parameter, so the compiler writes 10 into each call site that
        /// omits it. Changing the default here only affects callers after they are recompiled.
        /// </summary>
        [DispId(1610809819)]
        void CallFilter([In] int Pause = 10);

        [DispId(1610809830)]
        void ReadDaikinMode([In] short Index, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809841)]
        void HP_ReadConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv);

        [DispId(1610809842)]
        void HP_WriteConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809843)]
        void HP_ReadChrono([In] short DayWeek, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv);

        [DispId(1610809844)]
        void HP_WriteChrono([In] short Master, [In, Out] ref short Node, [In, Out] ref short Group, [In, Out] ref short Hour1, [In, Out] ref short Hour2, [In, Out] ref short Hour3, [In, Out] ref short Hour4, [In, Out] ref short Hour5, [In, Out] ref short Hour6, [In, Out] ref short Hour7, [In, Out] ref short Hour8, [In, Out] ref short DayWeek, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809845)]
        void ResetOneInputIO([In] short Num_Inp, [In, Out] ref short MasterIO, [In, Out] ref short SlaveIO, [In, Out] ref bool IS_Slave, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Mode is a byte by value, so it is limited to 0 to 255. Attended is an optional bool by
        /// reference and Pwr has a declared empty default; both trail the required arguments.
        /// </summary>
        [DispId(1610809856)]
        void DMX_SetValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Value, [In, Out] ref short Delay1, [In, Out] ref short Delay2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool Attended, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809857)]
        void DMX_ReadValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);

        [DispId(1610809858)]
        void DMX_ReadDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Value is a byte by reference, so whatever the object writes back is also limited to 0 to
        /// 255.
        /// </summary>
        [DispId(1610809859)]
        void DMX_WriteDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref byte Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809860)]
        void DMX_Reset([In] short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind is an int here rather than a short. ReadValue below has an identical signature, so
        /// only the DispId and vtable slot separate the two calls.
        /// </summary>
        [DispId(1610809871)]
        void WriteValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809872)]
        void ReadValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809873)]
        Flag WordDecode([In] int WordValue);

        /// <summary>
        /// The (short) cast is required because DefaultParameterValue stores its constant as an
        /// object, and the compiler rejects a constant whose type differs from the parameter's. A
        /// plain 5 would be an int. The result is that Master defaults to 5 when omitted.
        /// </summary>
        [DispId(1610809884)]
        void Enabled_Phone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, Optional, DefaultParameterValue((short)5)] ref short Master, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809885)]
        void DeleteGsmLog([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref bool MasterHP);

        /// <summary>
        /// NumLog defaults to 65535 when omitted, which fits in the int parameter. MasterHP is an
        /// optional bool with no declared default.
        /// </summary>
        [DispId(1610809886)]
        void ReadGsmLog([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref bool MasterHP, [In, Out, Optional, DefaultParameterValue(65535)] ref int NumLog);

        /// <summary>
        /// MasterHP is a short here, with a declared default of 0, while in ReadGsmLog and
        /// DeleteGsmLog it is a bool. Keep each declared type when calling.
        /// </summary>
        [DispId(1610809887)]
        void CheckPhone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue((short)0)] ref short MasterHP);

        [DispId(1610809888)]
        void ReadPhone([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue((short)0)] ref short MasterHP);

        [DispId(1610809889)]
        void DeleteAllPhone([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue((short)0)] ref short MasterHP);

        [DispId(1610809890)]
        void Log_Show([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [In, Out, Optional] ref byte MyMonth, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string MyYear, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string RootData);

        [DispId(1610809898)]
        void Send_SMS_HP([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// WordToInteger and IntegertoWord both take and return an int; the interface declares no
        /// range check, so any int is accepted on the managed side.
        /// </summary>
        [DispId(1610809909)]
        int WordToInteger([In] int Valore);

        [DispId(1610809910)]
        int IntegertoWord([In] int Value);

        /// <summary>
        /// Master again uses a short-cast default of 5. TimeFrame comes before VAddress, which
        /// shifts every later argument by one position compared with Enabled_Phone.
        /// </summary>
        [DispId(1610809921)]
        void Enabled_PhonePass([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref short TimeFrame, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, Optional, DefaultParameterValue((short)5)] ref short Master, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809932)]
        void Read_Band([In] short NBand, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809933)]
        void Set_Band([In] short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out] ref short Address, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809944)]
        void DALI_OnOff_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809945)]
        void DALI_OnOff_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// level and Fade are bytes by reference, so values outside 0 to 255 cannot be passed and
        /// any value written back stays in that range.
        /// </summary>
        [DispId(1610809946)]
        void DALI_Dimmer_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809947)]
        void DALI_Dimmer_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// SceneL1 and SceneL2 are System.Array arguments passed by reference, so the object may
        /// replace either array; read both variables again after the call.
        /// </summary>
        [DispId(1610809948)]
        void DALI_Go_To_Scene([In] short Master, [In, Out] ref System.Array SceneL1, [In, Out] ref System.Array SceneL2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809949)]
        void HP_ReadStatusDALI([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Every parameter is by reference, including Master and Node, and Cmd is an int.
        /// SendFillPacked further down takes Master by value and Cmd as a short, so the two calls
        /// need differently typed variables.
        /// </summary>
        [DispId(1610809968)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FillPacket([In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref bool PacWrite, [In, Out] ref int Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd);

        [DispId(1610809979)]
        void Set_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809980)]
        void Read_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Ind, [In, Out] ref short Srv);

        [DispId(1610809981)]
        void Set_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809982)]
        void Read_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref short Ind, [In, Out] ref short Srv);

        [DispId(1610809983)]
        void Set_Scenery_AV([In] short Master, [In, Out] ref short Scenery, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809984)]
        void IR_Command_AV([In] short Master, [In, Out] ref System.Array IR_Command, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809995)]
        void Reset_AV([In] short Master, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// CPU_Address is by value while Master and Node are by reference, so the object can return
        /// them alongside the int result.
        /// </summary>
        [DispId(1610810011)]
        int VirtualCpu_Address([In] short CPU_Address, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Srv);

        /// <summary>
        /// Value is the only by-value string here that is also optional, with an empty default;
        /// Code is optional and may be rewritten.
        /// </summary>
        [DispId(1610810014)]
        bool StandbySvr([In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        [DispId(1610810025)]
        void Status([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Bit is a byte and Value a bool, both by reference. The int result is returned separately
        /// from anything written into them.
        /// </summary>
        [DispId(1610810041)]
        int WriteBit([In] int Register, [In, Out] ref byte Bit, [In, Out] ref bool Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        [DispId(1610810055)]
        void SendFillPacked([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out] ref short Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In, Out] ref bool SendWrite, [In, Out, Optional, DefaultParameterValue("pippo"), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610810066)]
        void SendEnabled([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Subject and Msg are required and by reference. Attachment has a declared empty default,
        /// and Pwr is optional without one.
        /// </summary>
        [DispId(1610810084)]
        void Service_Email([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Subject, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Attachment, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610810095)]
        void Read_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Hours and minutes are passed as separate strings by reference. NBand is also by
        /// reference here, unlike Read_Band and Set_Band, which take it by value.
        /// </summary>
        [DispId(1610810096)]
        void Set_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
    }
}
