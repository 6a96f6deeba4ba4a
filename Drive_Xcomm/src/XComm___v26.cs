/*
 * Declares a COM-imported interface through which managed code calls methods of a native COM
 * object. The members carry no managed body: MethodImplOptions.InternalCall lets the runtime
 * supply stubs that marshal the arguments, dispatch into the object and convert the results back.
 * Strings cross as BSTR, bool as VARIANT_BOOL, and the object results as VARIANT. Many members
 * also return data by overwriting the caller's variables, since they take Ind, Srv or Svr, Pwr and
 * similar arguments by reference. No InterfaceType attribute is given, so the runtime treats the
 * interface as dual: declaration order must match the native vtable, and the DispIds must match
 * the type library.
 */
namespace Drive_Xcomm
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The Guid must equal the native interface's IID, because casting a COM object to this
    /// interface queries the object for it. A wrong value makes the cast throw
    /// InvalidCastException. As a dual interface, each member's position is its vtable slot.
    /// Inserting, removing or reordering a declaration shifts every later slot, so calls land on
    /// the wrong native method without any compile error.
    /// </summary>
    [Guid("A9D54838-9519-4DAA-BE36-6BA6B27337B1")]
    [ComImport]
    [TypeLibType(0x10)]
    public interface XComm___v26
    {
        /// <summary>
        /// The getter and the setter share one DispId, as COM property accessors do. This is not a
        /// field: every read or write crosses into the COM object, so two reads can differ. The
        /// bool marshals as VARIANT_BOOL, where true crosses as -1 and not as 1.
        /// </summary>
        [DispId(0x68030000)]
        bool DisabledServer { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] [param: In] set; }
        /// <summary>
        /// NCard is passed by value. Activity, VAddress and Svr are required by-reference
        /// arguments, so the callee may overwrite the caller's variables. A ref argument must have
        /// exactly the declared type, so an int variable cannot stand in for Activity or Svr. If
        /// the optional Pwr or Delay is omitted, C# passes a temporary, and anything written back
        /// to it is lost.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030006)]
        void Enabled_Card([In] int NCard, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr, [In, Out, Optional] ref short Delay);
        /// <summary>
        /// VAddress is an int here, while ReadNumTransAux declares it as short. The method returns
        /// void, so this signature can hand data back only through Svr and Pwr. Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030007)]
        void ReadCard([In] int VAddress, [In, Out] ref short Svr, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// ConnectSRV and ConnectWS take no arguments. The VARIANT_BOOL result, converted to a
        /// managed bool, is the only outcome either signature reports.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030008)]
        bool ConnectSRV();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030009)]
        bool ConnectWS();
        /// <summary>
        /// Send_SMS, Send_E_Mail and Send_Fax have the same shape. The target string goes by value,
        /// and Msg, Srv and Pwr go by reference without Optional, so every call must supply all
        /// four. Pwr is required here, unlike in ReadCard.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000f)]
        void Send_SMS([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030010)]
        void Send_E_Mail([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030011)]
        void Send_Fax([In, MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// The return type is object marshaled as UnmanagedType.Struct, meaning a VARIANT. The
        /// managed result is whatever the VARIANT held: a boxed number, a string, or null for an
        /// empty VARIANT. Test its runtime type before casting. Voice is an optional short.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x60030017)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object LocalVoice([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out, Optional] ref short Voice);
        /// <summary>
        /// Same parameter list and VARIANT return as LocalVoice, so callers handle the result the
        /// same way.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030018)]
        object VoiceOnTheNet([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out, Optional] ref short Voice);
        /// <summary>
        /// Port is an int passed by reference rather than by value, so a caller needs an int
        /// variable. A literal only works through C#'s ref omission for COM calls, which discards
        /// any value written back. The result is again a VARIANT converted to object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001f)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object WriteSocket([In, MarshalAs(UnmanagedType.BStr)] string IP, [In, Out] ref int Port, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// Pass goes by value and is not modified. The BSTR result comes back as a new managed
        /// string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030026)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SendPassword([In, MarshalAs(UnmanagedType.BStr)] string Pass);
        /// <summary>
        /// VAddress is a short here, so it holds only −32768 to 32767. An int address such as
        /// 40000, which ReadCard would accept, does not fit; narrowing it with a cast silently
        /// changes it to −25536.
        /// </summary>
        [DispId(0x6003002d)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadNumTransAux([In] short VAddress, [In, Out] ref short Srv);
        /// <summary>
        /// Srv is an int in ReadLogCard and DeleteAllMemoryAux, while most members declare it as
        /// short. The ref variable passed must match each signature exactly.
        /// </summary>
        [DispId(0x6003002e)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadLogCard([In] int VAddress, [In, Out] ref int Srv);
        /// <summary>
        /// Pwr has no Optional here, so every call must pass a string variable for it.
        /// </summary>
        [DispId(0x6003002f)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteAllMemoryAux([In] int VAddress, [In, Out] ref int Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// MaxSrv, MaxPlc and MaxEny take no arguments and return a short. Each call is a fresh
        /// query into the COM object, not a cached value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030037)]
        short MaxSrv();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030038)]
        short MaxPlc();
        /// <summary>
        /// Ind is a short passed by value, and Srv is a short by reference. The int result comes
        /// back directly.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030039)]
        int PlcType([In] short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003a)]
        int DT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool ShortDt, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        /// <summary>
        /// Address is a short by value. Srv is required, while Value and Code are optional
        /// by-reference strings. The BSTR result arrives as a managed string.
        /// </summary>
        [DispId(0x6003003b)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK0([In] short Address, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003e)]
        bool PLC_IN([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [DispId(0x6003003f)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool PLC_OUT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030042)]
        bool WR([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030043)]
        int SV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030044)]
        int EV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Same as WK0 but without Srv. Positional callers moving between the two must drop or add
        /// that argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030045)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK1([In] short Address, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030046)]
        bool MX([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030047)]
        bool MY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030048)]
        bool IH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030049)]
        bool OH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        [DispId(0x6003004c)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool WL([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        /// <summary>
        /// ShortDt is an optional ref bool that crosses as VARIANT_BOOL. Value and Code are
        /// optional ref strings after it. To pass Code alone, use named arguments or supply every
        /// earlier optional.
        /// </summary>
        [DispId(0x6003004d)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int LDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool ShortDt, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        [DispId(0x6003004e)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool K0([In] short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        [DispId(0x6003004f)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool K1([In] short Ind, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        /// <summary>
        /// Point goes by value. Value and Code are optional ref strings, and the result is a
        /// managed string converted from BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003005f)]
        string DataPoint([In, MarshalAs(UnmanagedType.BStr)] string Point, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        /// <summary>
        /// Takes the message by value and returns a BSTR, so the result is the only thing that
        /// flows back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006f)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string Send_Log([In, MarshalAs(UnmanagedType.BStr)] string Msg);
        [DispId(0x60030077)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short MaxEny();
        /// <summary>
        /// Ind is a short by value and Srv a short by reference. The result is a string.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60030080)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string EnergyData([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Value goes by value, while Ind and Srv are required by reference and Code is optional.
        /// The caller's Ind may therefore be overwritten.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030081)]
        string AuxEnergy([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        /// <summary>
        /// Address is a short in and the result is a short out, with Srv by reference.
        /// VirtualAddress takes a short of the same kind and returns an int instead.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030082)]
        short CPU_Address([In] short Address, [In, Out] ref short Srv);
        /// <summary>
        /// Num_card goes by value. level, Data and Ora are required ref strings, and XData1 and
        /// XData2 are optional. The result is a short.
        /// </summary>
        [DispId(0x6003008a)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short Local_card([In, MarshalAs(UnmanagedType.BStr)] string Num_card, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Ora, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string XData1, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string XData2);
        /// <summary>
        /// Num_Fascia is a short by value. Inizio and Fine are required ref strings, Address and
        /// Svr are shorts by reference, and Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003008b)]
        void Set_Fasce([In] short Num_Fascia, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Fine, [In, Out] ref short Address, [In, Out] ref short Svr, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// Code is an int by value. Srv is required by reference and Data is an optional ref
        /// string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030093)]
        void Busy([In] int Code, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Data);
        /// <summary>
        /// NameFile goes by value here and Srv is optional. VideoCapture instead takes NameFile by
        /// reference and requires it, after a short TimeRecorder.
        /// </summary>
        [DispId(0x60030094)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FrameCapture([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [In, Out, Optional] ref short Srv);
        [DispId(0x60030095)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void VideoCapture([In] short TimeRecorder, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// SetUpperLimit and SetLowerLimit take Value as a short by value, limited to −32768 to
        /// 32767. Srv is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030096)]
        void SetUpperLimit([In] short Value, [In, Out, Optional] ref short Srv);
        [DispId(0x60030097)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetLowerLimit([In] short Value, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// Destination is an int by value. NameFile is a required ref string and Srv is optional.
        /// </summary>
        [DispId(0x60030098)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void MyVideo([In] int Destination, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In, Out, Optional] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003009e)]
        int VirtualAddress([In] short CPU_Address, [In, Out] ref short Srv);
        /// <summary>
        /// Returns a 32-bit float, which keeps about seven significant digits; larger counts lose
        /// their low digits. Process is an int by value.
        /// </summary>
        [DispId(0x600300a3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        float TaskTime([In] int Process, [In, Out] ref short Srv);
        /// <summary>
        /// Takes a Command string by value and returns a string. SysCnfAux and SysCnfPlc add an
        /// optional by-reference Value.
        /// </summary>
        [DispId(0x600300a4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string SysCnf([In, MarshalAs(UnmanagedType.BStr)] string Command);
        /// <summary>
        /// Address is a short by value, and Ind and Srv are by reference. MEV extends this list
        /// with optional Value and Code.
        /// </summary>
        [DispId(0x600300b1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MSV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300b2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MEV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        /// <summary>
        /// Pwr is required here, with no Optional, as it also is in ResetOneInput, ResetOneInputIO
        /// and HP_WriteConfiguration. Callers must pass a string variable for it.
        /// </summary>
        [DispId(0x600300ba)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetInput([In] short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Only ValueLed goes by value. ValueBuzzer, Ind and Srv are shorts by reference, so each
        /// needs its own short variable.
        /// </summary>
        [DispId(0x600300c2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetLedPRX([In] short ValueLed, [In, Out] ref short ValueBuzzer, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x600300ca)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetOneInput([In] short Num_Inp, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Value is a string by value and TimeOFF a short by reference. WriteDSPBackLight repeats
        /// this exact list, so the two are distinguished only by name and DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d2)]
        void WriteDSPBuzzer([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        [DispId(0x600300d3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPBackLight([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// Eight consecutive short parameters are all passed by reference. Swapping, say, BuzzTime
        /// and LedTime still compiles and silently sends the wrong values. Named arguments guard
        /// against this.
        /// </summary>
        [DispId(0x600300d4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DSPWriteMsg([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out] ref short Num_Line, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// Only the first line of text goes by value; the remaining lines are ref strings.
        /// DSPWrite4Msg adds MsgL4 in the same position, shifting every later argument by one.
        /// </summary>
        [DispId(0x600300d5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DSPWrite3Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d6)]
        void DSPWrite4Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// Ind is a short by value, Srv is by reference and Pwr is optional. ResetButtonDSP adds a
        /// Button short by value before Ind, which it then takes by reference.
        /// </summary>
        [DispId(0x600300d7)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDisplay([In] short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        [DispId(0x600300df)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetButtonDSP([In] short Button, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300f0)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfAux([In, MarshalAs(UnmanagedType.BStr)] string Command, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value);
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600300f1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string SysCnfPlc([In, MarshalAs(UnmanagedType.BStr)] string Command, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value);
        /// <summary>
        /// Takes the name by value and returns nothing, so this signature reports no outcome.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300f2)]
        void ProcessName([In, MarshalAs(UnmanagedType.BStr)] string Name);
        /// <summary>
        /// WordOut is a string passed by reference, not a number, so the callee may rewrite the
        /// caller's string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300fa)]
        void SetAllOutput([In, Out, MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// Code is an int by value. Value and Pwr are both optional ref strings, and Value comes
        /// first in positional order.
        /// </summary>
        [DispId(0x600300fb)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SubCode([In] int Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        [DispId(0x600300fc)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadLogCassaforte([In] short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// Nine parameters, with CodeImp the only one by value. CardNum is an int and level a
        /// short, both by reference. Data1 and Data2 are optional ints at the end. The result is a
        /// string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030112)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WriteCard([In] int CodeImp, [In, Out] ref int CardNum, [In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In, Out] ref short Timeframes, [In, Out, Optional] ref int Data1, [In, Out, Optional] ref int Data2);
        /// <summary>
        /// The optional CodeB and LivB come after the optional Pwr. A positional caller must
        /// therefore supply Pwr to reach CodeB, unless it uses named arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003011b)]
        void WriteValidCode([In] int CodeA, [In, Out] ref short LivA, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr, [In, Out, Optional] ref int CodeB, [In, Out, Optional] ref short LivB);
        /// <summary>
        /// value1 and value2 are required ref strings. Code and value3 through Value8 are optional,
        /// so named arguments let a caller set, for example, Value5 alone. The result is a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030126)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string value3, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value4, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value5, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value6, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value7, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value8);
        /// <summary>
        /// Value is an int by value. Ind and Srv are by reference, and Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003012f)]
        void SetOutPrx([In] int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        [DispId(0x6003013e)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool WY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        /// <summary>
        /// Returns a byte, so any result lies in 0 to 255. CodeByte goes by value, so nothing else
        /// comes back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030147)]
        byte ByteDecode([In, MarshalAs(UnmanagedType.BStr)] string CodeByte);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030150)]
        void CommandScene([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// ReadDimmer passes only Ind by value and Srv by reference. WriteDimmer sends Register by
        /// value and Value as a ref short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030151)]
        void ReadDimmer([In] short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030152)]
        void WriteDimmer([In] short Register, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// StartServer and StartWorkstation take no arguments and return void, so neither signature
        /// reports success or failure.
        /// </summary>
        [DispId(0x6003015b)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void StartServer();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015c)]
        void StartWorkstation();
        /// <summary>
        /// Besides the int result, ISActive is a ref bool crossing as VARIANT_BOOL, giving the
        /// caller a second result through its own variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015d)]
        int SerchApp([In, MarshalAs(UnmanagedType.BStr)] string myName, [In, Out] ref bool ISActive);
        /// <summary>
        /// lForm crosses as an IDispatch pointer, so the object passed must be exposable through
        /// IDispatch. Because it is by reference, the callee may replace the caller's reference.
        /// UnlockMouse takes no arguments.
        /// </summary>
        [DispId(0x60030177)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void LockMouse([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lForm);
        [DispId(0x60030178)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void UnlockMouse();
        /// <summary>
        /// The parameter Flag is a short passed by value, unrelated to the Flag return type of
        /// HP_ReadIO. Value is an optional ref string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030189)]
        bool Ext_Process_Flag([In] short Flag, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030192)]
        void WriteEnabledCnfDSP([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030193)]
        void WriteDSPSetting([In, MarshalAs(UnmanagedType.BStr)] string Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// Cmd goes by value. Id and Srv are shorts by reference, and Value is optional.
        /// </summary>
        [DispId(0x6003019c)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void MultimediaPlayer([In, MarshalAs(UnmanagedType.BStr)] string Cmd, [In, Out] ref short Id, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value);
        /// <summary>
        /// key is a short by value. The four strings after it are all required and by reference, so
        /// each needs its own variable.
        /// </summary>
        [DispId(0x6003019e)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IntSyswin([In] short key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// CounterIn1, CounterIn2 and CounterIn3 share one signature: Ind by value, Srv by
        /// reference, string result. ReadCounter takes the same inputs but returns nothing.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301a8)]
        string CounterIn1([In] short Ind, [In, Out] ref short Srv);
        [DispId(0x600301a9)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string CounterIn2([In] short Ind, [In, Out] ref short Srv);
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600301aa)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string CounterIn3([In] short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301ab)]
        void ReadCounter([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Takes no arguments and returns a string.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600301ac)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string ObjVersion();
        /// <summary>
        /// Value carries a declared default that the compiler inserts when it is omitted, while
        /// Code has none. NumReg is a short by reference that comes before Ind and Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301bb)]
        int DTHP([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short NumReg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        /// <summary>
        /// The return type Flag has no MarshalAs, so default interop marshaling for that type
        /// applies. WordDecode also returns Flag, from an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301bc)]
        Flag HP_ReadIO([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Registry goes by value, and the four following strings are required references. When
        /// Value is omitted, the compiler passes the declared default "*".
        /// </summary>
        [DispId(0x600301c6)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string XML([In, MarshalAs(UnmanagedType.BStr)] string Registry, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Root, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Section, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("*")] ref string Value);
        /// <summary>
        /// Buffer is an int by value, and the float result has single precision.
        /// </summary>
        [DispId(0x600301d9)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        float BufferCount([In] int Buffer, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Pause defaults to 10 when omitted. Being [In] by value, it never returns data.
        /// </summary>
        [DispId(0x600301db)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CallFilter([In] int Pause = 10);
        [DispId(0x600301e6)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDaikinMode([In] short Index, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// Command is an int by value and Value a required ref string. HP_WriteConfiguration adds
        /// Pwr at the end, also required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f1)]
        void HP_ReadConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [DispId(0x600301f2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_WriteConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// DayWeek is a short by value. Master and Node are shorts by reference, so the callee may
        /// overwrite them.
        /// </summary>
        [DispId(0x600301f3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadChrono([In] short DayWeek, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Fifteen parameters, all by reference except Master. Hour1 through Hour8 share one type,
        /// so misordered arguments compile silently; named arguments avoid that.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f4)]
        void HP_WriteChrono([In] short Master, [In, Out] ref short Node, [In, Out] ref short Group, [In, Out] ref short Hour1, [In, Out] ref short Hour2, [In, Out] ref short Hour3, [In, Out] ref short Hour4, [In, Out] ref short Hour5, [In, Out] ref short Hour6, [In, Out] ref short Hour7, [In, Out] ref short Hour8, [In, Out] ref short DayWeek, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// IS_Slave is a ref bool crossing as VARIANT_BOOL. MasterIO and SlaveIO are separate
        /// shorts by reference, and Pwr is required.
        /// </summary>
        [DispId(0x600301f5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetOneInputIO([In] short Num_Inp, [In, Out] ref short MasterIO, [In, Out] ref short SlaveIO, [In, Out] ref bool IS_Slave, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Mode is a byte by value. Value is a short here, whereas DMX_WriteDefaultValue takes it
        /// as a ref byte, which cannot hold anything above 255. Attended is an optional bool, and
        /// Pwr has a declared default.
        /// </summary>
        [DispId(0x60030200)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_SetValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Value, [In, Out] ref short Delay1, [In, Out] ref short Delay2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool Attended, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// DMX_ReadValue and DMX_ReadDefaultValue share one signature: Mode by value, Channel, Ind
        /// and Srv by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030201)]
        void DMX_ReadValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030202)]
        void DMX_ReadDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030203)]
        void DMX_WriteDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref byte Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030204)]
        void DMX_Reset([In] short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Ind is an int here, not a short as in most members. ReadValue repeats this list exactly,
        /// so both pass Data by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003020f)]
        void WriteValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        [DispId(0x60030210)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030211)]
        Flag WordDecode([In] int WordValue);
        /// <summary>
        /// If Master is omitted, the compiler passes the declared default 5. Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021c)]
        void Enabled_Phone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, Optional, DefaultParameterValue((short) 5)] ref short Master, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// MasterHP is an optional bool here, while CheckPhone, ReadPhone and DeleteAllPhone
        /// declare MasterHP as a short defaulting to 0. The variables are therefore not
        /// interchangeable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021d)]
        void DeleteGsmLog([In] int Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr, [In, Out, Optional] ref bool MasterHP);
        /// <summary>
        /// NumLog is an int that defaults to 0xffff, which is 65535, when omitted. It comes after
        /// Pwr and MasterHP in positional order.
        /// </summary>
        [DispId(0x6003021e)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadGsmLog([In] int Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr, [In, Out, Optional] ref bool MasterHP, [In, Out, Optional, DefaultParameterValue(0xffff)] ref int NumLog);
        /// <summary>
        /// Ind is a ref int in this method, unlike the short Ind elsewhere. MasterHP defaults to 0.
        /// </summary>
        [DispId(0x6003021f)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CheckPhone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue((short) 0)] ref short MasterHP);
        [DispId(0x60030220)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadPhone([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue((short) 0)] ref short MasterHP);
        [DispId(0x60030221)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteAllPhone([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue((short) 0)] ref short MasterHP);
        /// <summary>
        /// MyMonth is an optional ref byte, limited to 0 to 255. MyYear and RootData are optional
        /// ref strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030222)]
        void Log_Show([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [In, Out, Optional] ref byte MyMonth, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string MyYear, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string RootData);
        /// <summary>
        /// Like Send_SMS but with a required Ind before Srv, so Send_SMS argument lists need Ind
        /// added.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003022a)]
        void Send_SMS_HP([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x60030235)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int WordToInteger([In] int Valore);
        [DispId(0x60030236)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int IntegertoWord([In] int Value);
        /// <summary>
        /// Same list as Enabled_Phone except that TimeFrame is inserted after Activity. Positional
        /// arguments copied from Enabled_Phone shift by one, and Master still defaults to 5.
        /// </summary>
        [DispId(0x60030241)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_PhonePass([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref short TimeFrame, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, Optional, DefaultParameterValue((short) 5)] ref short Master, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// NBand is a short by value and Ind an int by reference. Set_Band instead takes the hours
        /// as ref strings and Address as a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003024c)]
        void Read_Band([In] short NBand, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003024d)]
        void Set_Band([In] short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out] ref short Address, [In, Out] ref short Svr, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// DALI_OnOff_Ballast and DALI_OnOff_Group differ only in Ballast versus Group. Both pass
        /// Line and Value as shorts by reference.
        /// </summary>
        [DispId(0x60030258)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_OnOff_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        [DispId(0x60030259)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_OnOff_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// level and Fade are ref bytes, limited to 0 to 255. DALI_Dimmer_Group repeats this list
        /// with Group in place of Ballast.
        /// </summary>
        [DispId(0x6003025a)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        [DispId(0x6003025b)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// SceneL1 and SceneL2 are System.Array passed by reference, so the callee may replace the
        /// caller's arrays.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025c)]
        void DALI_Go_To_Scene([In] short Master, [In, Out] ref Array SceneL1, [In, Out] ref Array SceneL2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        [DispId(0x6003025d)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadStatusDALI([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Every parameter goes by reference, including Master, so any of them may be rewritten.
        /// Cmd is an int here, while SendFillPacked declares Cmd as a short, so a Cmd value moved
        /// between them must fit in 16 bits.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030270)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FillPacket([In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref bool PacWrite, [In, Out] ref int Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd);
        /// <summary>
        /// Value is an int by reference. Read_Digital_AV drops Value and Pwr and keeps Zone, Ind
        /// and Srv by reference.
        /// </summary>
        [DispId(0x6003027b)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        [DispId(0x6003027c)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Command is a short and Value an int, both by reference. Read_Analog_AV keeps Command but
        /// has no Value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027d)]
        void Set_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027e)]
        void Read_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027f)]
        void Set_Scenery_AV([In] short Master, [In, Out] ref short Scenery, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// IR_Command is a System.Array by reference that the callee may replace.
        /// </summary>
        [DispId(0x60030280)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void IR_Command_AV([In] short Master, [In, Out] ref Array IR_Command, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        [DispId(0x6003028b)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Reset_AV([In] short Master, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        [DispId(0x6003029b)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int VirtualCpu_Address([In] short CPU_Address, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Srv);
        /// <summary>
        /// Value is a by-value string that may be omitted, in which case its declared default is
        /// passed. Code is an optional ref string. The result crosses as VARIANT_BOOL.
        /// </summary>
        [DispId(0x6003029e)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool StandbySvr([In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        [DispId(0x600302a9)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Status([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Bit is a ref byte and Value a ref bool, both of which the callee may rewrite. Register
        /// is an int by value, and the int result comes back directly.
        /// </summary>
        [DispId(0x600302b9)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int WriteBit([In] int Register, [In, Out] ref byte Bit, [In, Out] ref bool Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        /// <summary>
        /// Nearly every argument goes by reference. Cmd is a short here, and Pwr carries its own
        /// declared default, different from the other members' defaults.
        /// </summary>
        [DispId(0x600302c7)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SendFillPacked([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out] ref short Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In, Out] ref bool SendWrite, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("pippo")] ref string Pwr);
        [DispId(0x600302d2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SendEnabled([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Attachment is optional with a declared default and comes before the optional Pwr.
        /// Subject and Msg are required ref strings.
        /// </summary>
        [DispId(0x600302e4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Service_Email([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Subject, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Attachment, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        [DispId(0x600302ef)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Start and stop times are split into separate hour and minute ref strings, four in total.
        /// All are required, and Pwr has a declared default.
        /// </summary>
        [DispId(0x600302f0)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
    }
}
