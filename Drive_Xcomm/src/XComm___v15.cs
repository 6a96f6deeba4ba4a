/*
 * Declares a hidden COM interface through which managed code calls an external component. None of
 * its members has a managed body: each is marked InternalCall, so the runtime forwards the call
 * through COM. Most methods pair one or two in-only arguments with references that the component
 * may overwrite, and strings cross as BSTRs. The interface has no InterfaceType attribute, so the
 * runtime treats it as dual. That means two things must match the component's type library: the
 * declaration order, which sets the vtable slots, and each DispId, which is used for late-bound
 * dispatch. No state is kept on the managed side, and nothing here enforces an order of calls.
 */
namespace Drive_Xcomm
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with this Guid tells the runtime that the type is the component's existing
    /// interface with that IID, so casting a COM object to it performs a QueryInterface for this
    /// IID. If the object does not implement it, the cast throws InvalidCastException. FHidden only
    /// hides the type from type library browsers.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FHidden), Guid("C92679BC-86F8-48D4-9D22-567EAF55BE62")]
    public interface XComm___v15
    {
        /// <summary>
        /// Getter and setter share one DispId, and IDispatch tells them apart by the property-get
        /// or property-put invoke flag. In the vtable the property takes two consecutive slots, get
        /// then set. The bool crosses as a VARIANT_BOOL.
        /// </summary>
        [DispId(0x68030000)]
        bool DisabledServer { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] [param: In] set; }
        /// <summary>
        /// Every ref parameter is both sent and read back, so after the call the caller's Activity,
        /// VAddress, Svr, Pwr and Delay variables hold whatever the component left in them. Pwr and
        /// Delay are Optional. A C# caller may omit them, and the compiler then passes the type's
        /// default in a temporary, so anything written back to them is lost.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030006)]
        void Enabled_Card([In] int NCard, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr, [In, Out, Optional] ref short Delay);
        /// <summary>
        /// VAddress is a 32-bit int here and in ReadLogCard and DeleteAllMemoryAux, but a short in
        /// ReadNumTransAux. Because ref arguments must match the declared type exactly, a caller
        /// cannot reuse one variable across these methods without converting it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030007)]
        void ReadCard([In] int VAddress, [In, Out] ref short Svr, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// Neither connect method takes arguments, and both results cross as a VARIANT_BOOL that
        /// the marshaler turns into a managed bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030008)]
        bool ConnectSRV();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030009)]
        bool ConnectWS();
        /// <summary>
        /// PhoneNumber is in-only, so the component cannot hand back a changed value through it,
        /// while Msg, Srv and Pwr are ref and can come back altered. None of the four is Optional.
        /// Send_E_Mail and Send_Fax that follow use the same parameter shape with a different first
        /// argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000f)]
        void Send_SMS([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030010)]
        void Send_E_Mail([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030011)]
        void Send_Fax([In, MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// The return value is marshaled as a VARIANT, so the caller receives a boxed object whose
        /// runtime type follows the VARIANT type the component chose. An empty VARIANT arrives as
        /// null, so callers should test for it before casting. VoiceOnTheNet and WriteSocket return
        /// the same way.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030017)] [return: MarshalAs(UnmanagedType.Struct)]
        object LocalVoice([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out, Optional] ref short Voice);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030018)] [return: MarshalAs(UnmanagedType.Struct)]
        object VoiceOnTheNet([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out, Optional] ref short Voice);
        /// <summary>
        /// Port is passed by reference as a 32-bit int, so a literal port number cannot be passed
        /// without a variable unless the caller uses C#'s COM-only omission of ref. In that case
        /// any port the component writes back is discarded.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001f)] [return: MarshalAs(UnmanagedType.Struct)]
        object WriteSocket([In, MarshalAs(UnmanagedType.BStr)] string IP, [In, Out] ref int Port, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// The argument is in-only, so the string result is the only value the component returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030026)] [return: MarshalAs(UnmanagedType.BStr)]
        string SendPassword([In, MarshalAs(UnmanagedType.BStr)] string Pass);
        /// <summary>
        /// VAddress is a short here, unlike the int used by ReadCard and ReadLogCard. Srv is a
        /// short, as in most methods.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002d)]
        void ReadNumTransAux([In] short VAddress, [In, Out] ref short Srv);
        /// <summary>
        /// Srv is an int here and in DeleteAllMemoryAux, while nearly every other method declares
        /// Srv as a short. A short variable cannot be passed by ref to these two.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002e)]
        void ReadLogCard([In] int VAddress, [In, Out] ref int Srv);
        /// <summary>
        /// Pwr has no Optional attribute here, so every caller must supply a string variable for
        /// it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002f)]
        void DeleteAllMemoryAux([In] int VAddress, [In, Out] ref int Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030037)]
        short MaxSrv();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030038)]
        short MaxPlc();
        /// <summary>
        /// Ind is in-only, so only Srv can be written back alongside the int result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030039)]
        int PlcType([In] short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003a)]
        int DT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool ShortDt, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003b)] [return: MarshalAs(UnmanagedType.BStr)]
        string WK0([In] short Address, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        /// <summary>
        /// PLC_IN and PLC_OUT have identical signatures: a string address passed in, Ind and Srv
        /// passed by reference, and a bool result crossing as VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003e)]
        bool PLC_IN([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003f)]
        bool PLC_OUT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030042)]
        bool WR([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030043)]
        int SV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030044)]
        int EV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Unlike WK0 just above, this method takes no Srv argument, only the short address and the
        /// two optional string references.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030045)] [return: MarshalAs(UnmanagedType.BStr)]
        string WK1([In] short Address, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030046)]
        bool MX([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030047)]
        bool MY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030048)]
        bool IH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030049)]
        bool OH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004c)]
        bool WL([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004d)]
        int LDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool ShortDt, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004e)]
        bool K0([In] short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004f)]
        bool K1([In] short Ind, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        /// <summary>
        /// Point goes in only. Value and Code are optional references, so omitting them passes
        /// default values in temporaries, and anything the component writes there is not kept.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003005f)] [return: MarshalAs(UnmanagedType.BStr)]
        string DataPoint([In, MarshalAs(UnmanagedType.BStr)] string Point, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006f)] [return: MarshalAs(UnmanagedType.BStr)]
        string Send_Log([In, MarshalAs(UnmanagedType.BStr)] string Msg);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030077)]
        short MaxEny();
        /// <summary>
        /// Ind is in-only here. AuxEnergy below reverses the usual pattern: Value is in-only and
        /// Ind is passed by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030080)] [return: MarshalAs(UnmanagedType.BStr)]
        string EnergyData([In] short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030081)] [return: MarshalAs(UnmanagedType.BStr)]
        string AuxEnergy([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        /// <summary>
        /// CPU_Address returns a short, while VirtualAddress and VirtualCpu_Address return an int
        /// from a short argument. Callers storing these results need the matching width.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030082)]
        short CPU_Address([In] short Address, [In, Out] ref short Srv);
        /// <summary>
        /// Num_card goes in only. level, Data and Ora are required string references. XData1 and
        /// XData2 are optional and trail the required ones.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003008a)]
        short Local_card([In, MarshalAs(UnmanagedType.BStr)] string Num_card, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Ora, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string XData1, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string XData2);
        /// <summary>
        /// Set_Band further down declares the same parameter types in the same order: a short
        /// index, two string references, Address and Svr as short references, and an optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003008b)]
        void Set_Fasce([In] short Num_Fascia, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Fine, [In, Out] ref short Address, [In, Out] ref short Svr, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030093)]
        void Busy([In] int Code, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Data);
        /// <summary>
        /// NameFile is in-only here but a ref string in VideoCapture and MyVideo, where the
        /// component can replace the caller's file name.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030094)]
        void FrameCapture([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [In, Out, Optional] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030095)]
        void VideoCapture([In] short TimeRecorder, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// SetUpperLimit and SetLowerLimit share one shape: an in-only short value and an optional
        /// Srv reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030096)]
        void SetUpperLimit([In] short Value, [In, Out, Optional] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030097)]
        void SetLowerLimit([In] short Value, [In, Out, Optional] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030098)]
        void MyVideo([In] int Destination, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In, Out, Optional] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003009e)]
        int VirtualAddress([In] short CPU_Address, [In, Out] ref short Srv);
        /// <summary>
        /// The result crosses as a 32-bit float; BufferCount returns the same type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300a3)]
        float TaskTime([In] int Process, [In, Out] ref short Srv);
        /// <summary>
        /// SysCnf takes one in-only command string. SysCnfAux and SysCnfPlc add an optional Value
        /// reference after the command.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300a4)] [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnf([In, MarshalAs(UnmanagedType.BStr)] string Command);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300b1)] [return: MarshalAs(UnmanagedType.BStr)]
        string MSV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300b2)] [return: MarshalAs(UnmanagedType.BStr)]
        string MEV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300ba)]
        void ResetInput([In] short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// ValueLed is in-only, but ValueBuzzer, Ind, Srv and Pwr are all references, and Pwr is
        /// not optional here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300c2)]
        void SetLedPRX([In] short ValueLed, [In, Out] ref short ValueBuzzer, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300ca)]
        void ResetOneInput([In] short Num_Inp, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// WriteDSPBuzzer and WriteDSPBackLight share one signature: an in-only string Value, a
        /// TimeOFF short reference, Ind and Srv, and an optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d2)]
        void WriteDSPBuzzer([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d3)]
        void WriteDSPBackLight([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// All six mode and time values are short references, so each needs its own variable of
        /// type short. Using C#'s COM omission of ref instead compiles, but then any value the
        /// component writes back is dropped.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d4)]
        void DSPWriteMsg([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out] ref short Num_Line, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// Only the first line's text is in-only. MsgL2 and MsgL3 are string references and may be
        /// changed by the call. DSPWrite4Msg below follows the same pattern with a fourth line.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d5)]
        void DSPWrite3Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d6)]
        void DSPWrite4Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d7)]
        void ReadDisplay([In] short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300df)]
        void ResetButtonDSP([In] short Button, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300f0)] [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfAux([In, MarshalAs(UnmanagedType.BStr)] string Command, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300f1)] [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfPlc([In, MarshalAs(UnmanagedType.BStr)] string Command, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300f2)]
        void ProcessName([In, MarshalAs(UnmanagedType.BStr)] string Name);
        /// <summary>
        /// WordOut is a reference even though it is the leading argument, so this method has no
        /// in-only parameter at all.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300fa)]
        void SetAllOutput([In, Out, MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// Value and Pwr are both optional and come after the required Ind and Srv references.
        /// Omitting them passes default strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300fb)]
        void SubCode([In] int Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300fc)]
        void ReadLogCassaforte([In] short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// CodeImp goes in only. CardNum is an int reference, level a short, three string
        /// references follow, then Timeframes as a short. Data1 and Data2 are optional ints, so
        /// omitting them passes zero and discards any write-back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030112)] [return: MarshalAs(UnmanagedType.BStr)]
        string WriteCard([In] int CodeImp, [In, Out] ref int CardNum, [In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In, Out] ref short Timeframes, [In, Out, Optional] ref int Data1, [In, Out, Optional] ref int Data2);
        /// <summary>
        /// CodeB and LivB are optional and come after Pwr, so a caller who wants to supply CodeB
        /// must also place or name the arguments before it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003011b)]
        void WriteValidCode([In] int CodeA, [In, Out] ref short LivA, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr, [In, Out, Optional] ref int CodeB, [In, Out, Optional] ref short LivB);
        /// <summary>
        /// Only Address is in-only. value1, value2, Ind and Srv are required references, and Code
        /// plus value3 through Value8 are optional references, giving up to twelve arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030126)] [return: MarshalAs(UnmanagedType.BStr)]
        string MDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string value3, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value4, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value5, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value6, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value7, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value8);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003012f)]
        void SetOutPrx([In] int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003013e)]
        bool WY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        /// <summary>
        /// Takes an in-only string and returns a single unsigned byte in the range 0 to 255.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030147)]
        byte ByteDecode([In, MarshalAs(UnmanagedType.BStr)] string CodeByte);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030150)]
        void CommandScene([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030151)]
        void ReadDimmer([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Register is in-only, and Value is a short reference that the component may rewrite.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030152)]
        void WriteDimmer([In] short Register, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// StartServer and StartWorkstation take no arguments and return nothing, so any failure
        /// can only surface as a COM exception raised by the runtime.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015b)]
        void StartServer();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015c)]
        void StartWorkstation();
        /// <summary>
        /// Results come back through both the int return value and the ISActive bool reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015d)]
        int SerchApp([In, MarshalAs(UnmanagedType.BStr)] string myName, [In, Out] ref bool ISActive);
        /// <summary>
        /// lForm is marshaled as an IDispatch pointer and passed by reference, so the object
        /// supplied must expose IDispatch. The variable may hold a different object after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030177)]
        void LockMouse([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lForm);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030178)]
        void UnlockMouse();
        /// <summary>
        /// The result crosses as VARIANT_BOOL. Flag is an in-only short, and Value is an optional
        /// string reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030189)]
        bool Ext_Process_Flag([In] short Flag, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030192)]
        void WriteEnabledCnfDSP([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030193)]
        void WriteDSPSetting([In, MarshalAs(UnmanagedType.BStr)] string Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// Id is a short reference, so the component can change which identifier the caller holds
        /// after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003019c)]
        void MultimediaPlayer([In, MarshalAs(UnmanagedType.BStr)] string Cmd, [In, Out] ref short Id, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value);
        /// <summary>
        /// key is the only in-only argument. The four strings after it are required references.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003019e)] [return: MarshalAs(UnmanagedType.BStr)]
        string IntSyswin([In] short key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// CounterIn1, CounterIn2 and CounterIn3 have identical signatures, each returning a string
        /// from an in-only Ind and a Srv reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301a8)] [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn1([In] short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301a9)] [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn2([In] short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301aa)] [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn3([In] short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301ab)]
        void ReadCounter([In] short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301ac)] [return: MarshalAs(UnmanagedType.BStr)]
        string ObjVersion();
        /// <summary>
        /// Value carries a DefaultParameterValue of empty string with Optional, so an omitted Value
        /// is filled in from the attribute. Code is Optional without a default and receives the
        /// type default instead.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301bb)]
        int DTHP([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short NumReg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        /// <summary>
        /// Returns a Flag from a short address; WordDecode returns the same type from an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301bc)]
        Flag HP_ReadIO([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Registry goes in only. Root, key, Section and nameValue are required references. Value
        /// is optional, and when omitted the compiler supplies the declared default "*".
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301c6)] [return: MarshalAs(UnmanagedType.BStr)]
        string XML([In, MarshalAs(UnmanagedType.BStr)] string Registry, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Root, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Section, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("*")] ref string Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301d9)]
        float BufferCount([In] int Buffer, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Pause is an ordinary C# optional parameter, so a caller that leaves it out gets 10
        /// compiled into its own call site.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301db)]
        void CallFilter([In] int Pause = 10);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301e6)]
        void ReadDaikinMode([In] short Index, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// Value is a required string reference in both the read and write variants. The write
        /// variant also requires Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f1)]
        void HP_ReadConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f2)]
        void HP_WriteConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f3)]
        void HP_ReadChrono([In] short DayWeek, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Master goes in only, and the other fourteen arguments, including Hour1 to Hour8 and
        /// DayWeek, are short or string references that need their own variables.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f4)]
        void HP_WriteChrono([In] short Master, [In, Out] ref short Node, [In, Out] ref short Group, [In, Out] ref short Hour1, [In, Out] ref short Hour2, [In, Out] ref short Hour3, [In, Out] ref short Hour4, [In, Out] ref short Hour5, [In, Out] ref short Hour6, [In, Out] ref short Hour7, [In, Out] ref short Hour8, [In, Out] ref short DayWeek, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// IS_Slave is a bool reference crossing as VARIANT_BOOL, placed between the short
        /// references and Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f5)]
        void ResetOneInputIO([In] short Num_Inp, [In, Out] ref short MasterIO, [In, Out] ref short SlaveIO, [In, Out] ref bool IS_Slave, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Mode is an in-only byte. Channel, Value and both delays are short references. Attended
        /// is an optional bool, and Pwr defaults to the empty string when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030200)]
        void DMX_SetValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Value, [In, Out] ref short Delay1, [In, Out] ref short Delay2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool Attended, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030201)]
        void DMX_ReadValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030202)]
        void DMX_ReadDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Value is a byte reference here, while DMX_SetValue takes Value as a short reference, so
        /// one variable cannot serve both calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030203)]
        void DMX_WriteDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref byte Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030204)]
        void DMX_Reset([In] short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// WriteValue and ReadValue share an identical signature. Ind is an int here, not a short,
        /// and Data is a string reference in both, so results of the read come back through Data.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003020f)]
        void WriteValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030210)]
        void ReadValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030211)]
        Flag WordDecode([In] int WordValue);
        /// <summary>
        /// Master defaults to 5 when omitted. Enabled_PhonePass further down adds a TimeFrame
        /// reference and keeps the same default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021c)]
        void Enabled_Phone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, Optional, DefaultParameterValue((short)5)] ref short Master, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// MasterHP is an optional bool here and in ReadGsmLog, but an optional short with default
        /// 0 in CheckPhone, ReadPhone and DeleteAllPhone, so the argument type changes with the
        /// method.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021d)]
        void DeleteGsmLog([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr, [In, Out, Optional] ref bool MasterHP);
        /// <summary>
        /// NumLog defaults to 0xffff when omitted, and Pwr to the empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021e)]
        void ReadGsmLog([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr, [In, Out, Optional] ref bool MasterHP, [In, Out, Optional, DefaultParameterValue((int)0xffff)] ref int NumLog);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021f)]
        void CheckPhone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue((short)0)] ref short MasterHP);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030220)]
        void ReadPhone([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue((short)0)] ref short MasterHP);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030221)]
        void DeleteAllPhone([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue((short)0)] ref short MasterHP);
        /// <summary>
        /// MyMonth is an optional byte reference, while MyYear and RootData are optional string
        /// references.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030222)]
        void Log_Show([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [In, Out, Optional] ref byte MyMonth, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string MyYear, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string RootData);
        /// <summary>
        /// Matches Send_SMS except for an added Ind reference before Srv. Every argument is
        /// required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003022a)]
        void Send_SMS_HP([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// WordToInteger and IntegertoWord both take and return a 32-bit int, so any narrowing or
        /// widening happens inside the component.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030235)]
        int WordToInteger([In] int Valore);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030236)]
        int IntegertoWord([In] int Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030241)]
        void Enabled_PhonePass([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref short TimeFrame, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, Optional, DefaultParameterValue((short)5)] ref short Master, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind is an int reference here, while most methods use a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003024c)]
        void Read_Band([In] short NBand, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003024d)]
        void Set_Band([In] short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out] ref short Address, [In, Out] ref short Svr, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// The on/off variants pass Value as a short reference. The dimmer variants below pass
        /// level and Fade as byte references, so the same variables cannot be reused across them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030258)]
        void DALI_OnOff_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030259)]
        void DALI_OnOff_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025a)]
        void DALI_Dimmer_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025b)]
        void DALI_Dimmer_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// SceneL1 and SceneL2 are typed only as Array, so the signature fixes neither element type
        /// nor length. The component decides what it accepts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025c)]
        void DALI_Go_To_Scene([In] short Master, [In, Out] ref Array SceneL1, [In, Out] ref Array SceneL2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025d)]
        void HP_ReadStatusDALI([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Every argument is a reference, Master included, and Cmd is an int. SendFillPacked below
        /// takes Master in-only and Cmd as a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030270)] [return: MarshalAs(UnmanagedType.BStr)]
        string FillPacket([In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref bool PacWrite, [In, Out] ref int Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd);
        /// <summary>
        /// Value is an int reference in both the digital and analog setters. The analog setter and
        /// reader also carry a Command short reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027b)]
        void Set_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027c)]
        void Read_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027d)]
        void Set_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027e)]
        void Read_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027f)]
        void Set_Scenery_AV([In] short Master, [In, Out] ref short Scenery, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// IR_Command is an untyped Array reference, and Pwr defaults to the empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030280)]
        void IR_Command_AV([In] short Master, [In, Out] ref Array IR_Command, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003028b)]
        void Reset_AV([In] short Master, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003029b)]
        int VirtualCpu_Address([In] short CPU_Address, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Srv);
        /// <summary>
        /// Value is the only optional in-only string, defaulting to the empty string. Code is an
        /// optional reference without a default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003029e)]
        bool StandbySvr([In, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302a9)]
        void Status([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Register goes in as an int. Bit is a byte reference, and Value is a bool reference
        /// crossing as VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302b9)]
        int WriteBit([In] int Register, [In, Out] ref byte Bit, [In, Out] ref bool Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Pwr here defaults to a fixed non-empty literal when omitted, unlike the empty default
        /// used by SendEnabled and most other methods.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302c7)]
        void SendFillPacked([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out] ref short Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In, Out] ref bool SendWrite, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("pippo")] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302d2)]
        void SendEnabled([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Subject and Msg are required references. Attachment defaults to the empty string, and
        /// Pwr is optional without a default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302e4)]
        void Service_Email([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Subject, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Attachment, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302ef)]
        void Read_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Start and stop times are split into separate hour and minute string references, whereas
        /// Set_Band takes only StartHour and StopHour.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302f0)]
        void Set_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
    }
}
