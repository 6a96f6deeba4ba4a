/*
 * Declares a managed view of a COM automation interface, so .NET code can call a COM server
 * through the runtime-callable wrapper. A caller casts a COM object to this interface, which makes
 * the runtime query for the GUID below, and then calls members that have no managed bodies; the
 * runtime forwards each call to the server. Most members exchange data through by-reference
 * parameters marked In and Out, so the server both reads and may overwrite the caller's variables.
 * Many members repeat the same trailing Ind, Srv (or Svr) and Pwr parameters. The GUID, member
 * order, DispIds and parameter types must all match what the server exposes.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace Drive_Xcomm {
    /// <summary>
    /// ComImport with this Guid makes a cast of a COM object to XComm___v44 perform QueryInterface
    /// for that IID, and an InvalidCastException results if the server refuses it. FDispatchable
    /// records that the interface derives from IDispatch. Because no InterfaceType attribute is
    /// given, the runtime treats the interface as dual and calls members through vtable slots in
    /// declaration order after the IDispatch methods. Inserting, removing or reordering members
    /// therefore shifts every later slot, and calls land on the wrong server methods even though
    /// the names still match.
    /// </summary>
    [ComImport, Guid("1ED9715E-7B27-40C8-B751-6C9BC9507896"), TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface XComm___v44 {
        /// <summary>
        /// The getter and setter share one DispId, as a propget/propput pair does, yet each takes
        /// its own vtable slot, getter first. A bool on a COM interface is marshaled as a two-byte
        /// VARIANT_BOOL rather than a Win32 BOOL.
        /// </summary>
        [DispId(0x68030000)]
        bool DisabledServer { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] [param: In] set; }
        /// <summary>
        /// NCard travels one way only, while Activity, VAddress and Svr are copied back after the
        /// call, so the caller's variables may hold new values. For ComImport interfaces C# lets
        /// callers omit the optional Pwr and Delay and even drop the ref keyword. In that case the
        /// compiler passes a temporary, and anything the server writes back to that argument is
        /// lost.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030006)]
        void Enabled_Card([In] int NCard, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [Optional, MarshalAs(UnmanagedType.BStr), In, Out] ref string Pwr, [Optional, In, Out] ref short Delay);
        /// <summary>
        /// Here VAddress is a one-way int, while Enabled_Card passes the same-named value by
        /// reference. Only Svr and the optional Pwr can come back changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030007)]
        void ReadCard([In] int VAddress, [In, Out] ref short Svr, [MarshalAs(UnmanagedType.BStr), Optional, In, Out] ref string Pwr);
        /// <summary>
        /// ConnectSRV and ConnectWS take no arguments and report their outcome only through the
        /// VARIANT_BOOL result converted to bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030008)]
        bool ConnectSRV();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030009)]
        bool ConnectWS();
        /// <summary>
        /// PhoneNumber is In only, so anything the server does to it is not copied back. Msg, Srv
        /// and Pwr are In/Out BSTR or short references, and a caller that reuses them after the
        /// call sees whatever the server left there. Send_E_Mail and Send_Fax below have the same
        /// shape with a different first string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000F)]
        void Send_SMS([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030010)]
        void Send_E_Mail([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030011)]
        void Send_Fax([In, MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// The return is marshaled as a VARIANT and arrives boxed in object, so its runtime type
        /// depends on what the server puts in the variant, and callers must test it before casting.
        /// VoiceOnTheNet follows the same pattern.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030017)] [return: MarshalAs(UnmanagedType.Struct)]
        object LocalVoice([In, MarshalAs(UnmanagedType.BStr)] string Msg, [Optional, In, Out] ref short Voice);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030018)] [return: MarshalAs(UnmanagedType.Struct)]
        object VoiceOnTheNet([In, MarshalAs(UnmanagedType.BStr)] string Msg, [Optional, In, Out] ref short Voice);
        /// <summary>
        /// Port is a by-reference int, so the server receives a pointer and may change the caller's
        /// port variable. The optional Srv sits last, which lets callers leave it out. The result
        /// is again a VARIANT returned as object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001F)] [return: MarshalAs(UnmanagedType.Struct)]
        object WriteSocket([In, MarshalAs(UnmanagedType.BStr)] string IP, [In, Out] ref int Port, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [Optional, In, Out] ref short Srv);
        /// <summary>
        /// Pass is sent one way as a BSTR. The returned BSTR is copied into a managed string, and
        /// the interop layer releases the native copy, so the caller owns only the managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030026)] [return: MarshalAs(UnmanagedType.BStr)]
        string SendPassword([In, MarshalAs(UnmanagedType.BStr)] string Pass);
        /// <summary>
        /// VAddress is a short here but an int in ReadCard and ReadLogCard, so an int address must
        /// be narrowed explicitly before the call. A value above 32767 will not fit.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002D)]
        void ReadNumTransAux([In] short VAddress, [In, Out] ref short Srv);
        /// <summary>
        /// Unlike most members, Srv is a by-reference int here, not a short, so a short variable
        /// cannot be passed by reference to it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002E)]
        void ReadLogCard([In] int VAddress, [In, Out] ref int Srv);
        /// <summary>
        /// Srv is an int reference, and Pwr is required rather than optional, so a caller must
        /// always supply a string variable for it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002F)]
        void DeleteAllMemoryAux([In] int VAddress, [In, Out] ref int Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// MaxSrv and MaxPlc take no arguments and return short counts read from the server.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030037)]
        short MaxSrv();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030038)]
        short MaxPlc();
        /// <summary>
        /// Ind is one-way and Srv is copied back. The int result is returned directly rather than
        /// through a reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030039)]
        int PlcType([In] short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003A)]
        int DT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out] ref bool ShortDt, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003B)] [return: MarshalAs(UnmanagedType.BStr)]
        string WK0([In] short Address, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003E)]
        bool PLC_IN([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003F)]
        bool PLC_OUT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030042)]
        bool WR([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030043)]
        int SV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030044)]
        int EV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030045)] [return: MarshalAs(UnmanagedType.BStr)]
        string WK1([In] short Address, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030046)]
        bool MX([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030047)]
        bool MY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030048)]
        bool IH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030049)]
        bool OH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004C)]
        bool WL([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004D)]
        int LDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out] ref bool ShortDt, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004E)]
        bool K0([In] short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004F)]
        bool K1([In] short Ind, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Point is one-way. The optional Value and Code are In/Out BSTRs that the server may fill,
        /// and the BSTR result becomes a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003005F)] [return: MarshalAs(UnmanagedType.BStr)]
        string DataPoint([In, MarshalAs(UnmanagedType.BStr)] string Point, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006F)] [return: MarshalAs(UnmanagedType.BStr)]
        string Send_Log([In, MarshalAs(UnmanagedType.BStr)] string Msg);
        /// <summary>
        /// MaxEny, like MaxSrv and MaxPlc, is a parameterless short query.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030077)]
        short MaxEny();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030080)] [return: MarshalAs(UnmanagedType.BStr)]
        string EnergyData([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Value is one-way here, while Ind and Srv are references. The optional Code is the last
        /// argument and may be omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030081)] [return: MarshalAs(UnmanagedType.BStr)]
        string AuxEnergy([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// CPU_Address maps a short to a short. VirtualAddress below takes a short and returns an
        /// int, and VirtualCpu_Address adds Master and Node references, so these three calls are
        /// not interchangeable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030082)]
        short CPU_Address([In] short Address, [In, Out] ref short Srv);
        /// <summary>
        /// Num_card is one-way. level, Data and Ora are required In/Out strings, and XData1 and
        /// XData2 are optional. The short result is separate from anything written back through the
        /// references.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003008A)]
        short Local_card([In, MarshalAs(UnmanagedType.BStr)] string Num_card, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Ora, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string XData1, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string XData2);
        /// <summary>
        /// Set_Fasce has the same shape as Set_Band further down: a one-way short band number, two
        /// In/Out strings, an Address reference, Svr and an optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003008B)]
        void Set_Fasce([In] short Num_Fascia, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Fine, [In, Out] ref short Address, [In, Out] ref short Svr, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Code is a one-way int. The optional Data string comes last and may be left out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030093)]
        void Busy([In] int Code, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data);
        /// <summary>
        /// FrameCapture sends NameFile one way, while VideoCapture below passes it by reference, so
        /// only the latter can hand back a changed file name.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030094)]
        void FrameCapture([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [Optional, In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030095)]
        void VideoCapture([In] short TimeRecorder, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [Optional, In, Out] ref short Srv);
        /// <summary>
        /// SetUpperLimit and SetLowerLimit share one shape: a one-way short Value followed by an
        /// optional Srv reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030096)]
        void SetUpperLimit([In] short Value, [Optional, In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030097)]
        void SetLowerLimit([In] short Value, [Optional, In, Out] ref short Srv);
        /// <summary>
        /// Destination is a one-way int. NameFile is By-reference and can be rewritten by the
        /// server.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030098)]
        void MyVideo([In] int Destination, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [Optional, In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003009E)]
        int VirtualAddress([In] short CPU_Address, [In, Out] ref short Srv);
        /// <summary>
        /// The result is a single-precision float. Process is one-way and Srv is copied back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300A3)]
        float TaskTime([In] int Process, [In, Out] ref short Srv);
        /// <summary>
        /// SysCnf sends a command string and returns a BSTR. SysCnfAux and SysCnfPlc further down
        /// add an optional In/Out Value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300A4)] [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnf([In, MarshalAs(UnmanagedType.BStr)] string Command);
        /// <summary>
        /// MSV and MEV take a one-way short Address and return a BSTR. MEV also accepts optional
        /// Value and Code references.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300B1)] [return: MarshalAs(UnmanagedType.BStr)]
        string MSV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300B2)] [return: MarshalAs(UnmanagedType.BStr)]
        string MEV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300BA)]
        void ResetInput([In] short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// ValueLed is one-way, but ValueBuzzer, Ind and Srv are references. Pwr is required here,
        /// unlike the display-writing members that follow.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300C2)]
        void SetLedPRX([In] short ValueLed, [In, Out] ref short ValueBuzzer, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300CA)]
        void ResetOneInput([In] short Num_Inp, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300D2)]
        void WriteDSPBuzzer([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300D3)]
        void WriteDSPBackLight([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Every argument after Msg is an In/Out reference, ten in all, so a caller either declares
        /// a variable for each or relies on the C# rule for ComImport methods that lets ref be
        /// dropped. In that case values written back are discarded.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300D4)]
        void DSPWriteMsg([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out] ref short Num_Line, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// The first line of text is one-way, while the second and third are references.
        /// DSPWrite4Msg below extends this to a fourth line with the same trailing buzzer, LED,
        /// Ind, Srv and Pwr arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300D5)]
        void DSPWrite3Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300D6)]
        void DSPWrite4Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300D7)]
        void ReadDisplay([In] short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Button is one-way. Ind and Srv are references and Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300DF)]
        void ResetButtonDSP([In] short Button, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300F0)] [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfAux([In, MarshalAs(UnmanagedType.BStr)] string Command, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300F1)] [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfPlc([In, MarshalAs(UnmanagedType.BStr)] string Command, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// ProcessName takes one one-way string and returns nothing, so the server gives no result
        /// back to the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300F2)]
        void ProcessName([In, MarshalAs(UnmanagedType.BStr)] string Name);
        /// <summary>
        /// WordOut is a required In/Out BSTR, so the server may replace the caller's string after
        /// the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300FA)]
        void SetAllOutput([In, Out, MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300FB)]
        void SubCode([In] int Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300FC)]
        void ReadLogCassaforte([In] short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// CodeImp is one-way. Every other argument is a reference, ending in the optional int pair
        /// Data1 and Data2. The BSTR result is returned separately from those write-backs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030112)] [return: MarshalAs(UnmanagedType.BStr)]
        string WriteCard([In] int CodeImp, [In, Out] ref int CardNum, [In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In, Out] ref short Timeframes, [Optional, In, Out] ref int Data1, [Optional, In, Out] ref int Data2);
        /// <summary>
        /// CodeB and LivB form an optional trailing pair after Pwr. With positional arguments,
        /// CodeB cannot be given without Pwr unless named arguments are used.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003011B)]
        void WriteValidCode([In] int CodeA, [In, Out] ref short LivA, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Optional, In, Out] ref int CodeB, [Optional, In, Out] ref short LivB);
        /// <summary>
        /// MDT takes twelve arguments. Only Address is one-way. The first five are required, and
        /// Code and value3 through Value8 are optional, so callers commonly stop after Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030126)] [return: MarshalAs(UnmanagedType.BStr)]
        string MDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value2, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string value3, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value4, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value5, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value6, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value7, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value8);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003012F)]
        void SetOutPrx([In] int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003013E)]
        bool WY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// ByteDecode returns a byte, an unsigned 8-bit value in the range 0 to 255, derived by the
        /// server from the CodeByte string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030147)]
        byte ByteDecode([In, MarshalAs(UnmanagedType.BStr)] string CodeByte);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030150)]
        void CommandScene([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030151)]
        void ReadDimmer([In] short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030152)]
        void WriteDimmer([In] short Register, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// StartServer and StartWorkstation return nothing, unlike ConnectSRV and ConnectWS, which
        /// report success as bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015B)]
        void StartServer();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015C)]
        void StartWorkstation();
        /// <summary>
        /// ISActive is a by-reference bool, marshaled as VARIANT_BOOL, through which the server
        /// reports state. The int result is separate.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015D)]
        int SerchApp([In, MarshalAs(UnmanagedType.BStr)] string myName, [In, Out] ref bool ISActive);
        /// <summary>
        /// lForm is marshaled as an IDispatch pointer. Because it is passed by reference, the
        /// variable may refer to a different object after the call. UnlockMouse below takes no
        /// arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030177)]
        void LockMouse([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lForm);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030178)]
        void UnlockMouse();
        /// <summary>
        /// Flag is a one-way short, Srv is a reference, and the optional Value string may be filled
        /// in. The call returns a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030189)]
        bool Ext_Process_Flag([In] short Flag, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030192)]
        void WriteEnabledCnfDSP([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030193)]
        void WriteDSPSetting([In, MarshalAs(UnmanagedType.BStr)] string Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Cmd is one-way, and Id and Srv are references. The optional Value string comes last.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003019C)]
        void MultimediaPlayer([In, MarshalAs(UnmanagedType.BStr)] string Cmd, [In, Out] ref short Id, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// key is a one-way short. name1, name2, nameValue and Value are all required In/Out
        /// strings, and the server may rewrite any of them. The BSTR result is separate.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003019E)] [return: MarshalAs(UnmanagedType.BStr)]
        string IntSyswin([In] short key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// CounterIn1, CounterIn2 and CounterIn3 share one signature and occupy consecutive
        /// DispIds. ReadCounter below takes the same arguments but returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301A8)] [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn1([In] short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301A9)] [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn2([In] short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301AA)] [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn3([In] short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301AB)]
        void ReadCounter([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// ObjVersion takes no arguments and returns the server's BSTR as a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301AC)] [return: MarshalAs(UnmanagedType.BStr)]
        string ObjVersion();
        /// <summary>
        /// Value carries a default of an empty string, so a caller that omits it sends "" instead
        /// of leaving the argument unset. Code is optional with no declared default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301BB)]
        int DTHP([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short NumReg, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Address is a one-way short, and Ind and Srv are references. The call returns a Flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301BC)]
        Flag HP_ReadIO([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// XML takes one one-way string followed by five In/Out strings. The last of these, Value,
        /// defaults to "*" when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301C6)] [return: MarshalAs(UnmanagedType.BStr)]
        string XML([In, MarshalAs(UnmanagedType.BStr)] string Registry, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Root, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Section, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [Optional, DefaultParameterValue("*"), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// Buffer is a one-way int, and the result is a float.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301D9)]
        float BufferCount([In] int Buffer, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Pause is an ordinary C# optional parameter, so a call with no argument passes 10.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301DB)]
        void CallFilter([In] int Pause = 10);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301E6)]
        void ReadDaikinMode([In] short Index, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// HP_ReadConfiguration and HP_WriteConfiguration differ only in the required trailing Pwr
        /// on the write. Command is one-way and Value is copied back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301F1)]
        void HP_ReadConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301F2)]
        void HP_WriteConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// DayWeek is one-way here. In HP_WriteChrono below, DayWeek is the twelfth argument and a
        /// reference, after Master, Node, Group and the eight Hour values, so it is easy to pass
        /// the two calls' arguments in the wrong order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301F3)]
        void HP_ReadChrono([In] short DayWeek, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301F4)]
        void HP_WriteChrono([In] short Master, [In, Out] ref short Node, [In, Out] ref short Group, [In, Out] ref short Hour1, [In, Out] ref short Hour2, [In, Out] ref short Hour3, [In, Out] ref short Hour4, [In, Out] ref short Hour5, [In, Out] ref short Hour6, [In, Out] ref short Hour7, [In, Out] ref short Hour8, [In, Out] ref short DayWeek, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// IS_Slave is a by-reference bool marshaled as VARIANT_BOOL. All seven arguments except
        /// Num_Inp are copied back, and Pwr is required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301F5)]
        void ResetOneInputIO([In] short Num_Inp, [In, Out] ref short MasterIO, [In, Out] ref short SlaveIO, [In, Out] ref bool IS_Slave, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Mode is a one-way byte. Attended is an optional bool reference with no declared default,
        /// and Pwr defaults to an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030200)]
        void DMX_SetValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Value, [In, Out] ref short Delay1, [In, Out] ref short Delay2, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out] ref bool Attended, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// DMX_ReadValue and DMX_ReadDefaultValue share the same four-argument shape and take no
        /// Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030201)]
        void DMX_ReadValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030202)]
        void DMX_ReadDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Value is a byte reference here, whereas DMX_SetValue passes its Value as a short, so a
        /// variable cannot be passed by reference to both calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030203)]
        void DMX_WriteDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref byte Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind is one-way. Srv is a reference and Pwr defaults to an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030204)]
        void DMX_Reset([In] short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// WriteValue and ReadValue have identical signatures. Unlike most members, Ind is a
        /// by-reference int, so a short variable cannot be passed to it by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003020F)]
        void WriteValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030210)]
        void ReadValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// WordValue is one-way, and the call returns a Flag computed by the server.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030211)]
        Flag WordDecode([In] int WordValue);
        /// <summary>
        /// Master defaults to the short value 5 when omitted. Pwr is optional with no declared
        /// default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021C)]
        void Enabled_Phone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [Optional, DefaultParameterValue((short)5), In, Out] ref short Master, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// MasterHP is a bool here. CheckPhone, ReadPhone and DeleteAllPhone declare a short
        /// MasterHP defaulting to 0, so the same name takes different types across these calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021D)]
        void DeleteGsmLog([In] int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Optional, In, Out] ref bool MasterHP);
        /// <summary>
        /// NumLog defaults to 0xffff, which is 65535, when the caller leaves it out. Pwr defaults
        /// to an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021E)]
        void ReadGsmLog([In] int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Optional, In, Out] ref bool MasterHP, [Optional, DefaultParameterValue(0xffff), In, Out] ref int NumLog);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021F)]
        void CheckPhone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue((short)0), In, Out] ref short MasterHP);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030220)]
        void ReadPhone([In] int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue((short)0), In, Out] ref short MasterHP);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030221)]
        void DeleteAllPhone([In] int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue((short)0), In, Out] ref short MasterHP);
        /// <summary>
        /// MyMonth is an optional byte reference, while MyYear and RootData are optional strings.
        /// NameFile alone is required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030222)]
        void Log_Show([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [Optional, In, Out] ref byte MyMonth, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string MyYear, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string RootData);
        /// <summary>
        /// The SMS_HP variant inserts Ind before Srv and requires Pwr, unlike Send_SMS.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003022A)]
        void Send_SMS_HP([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// WordToInteger and IntegertoWord each take and return an int. Any conversion happens in
        /// the server.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030235)]
        int WordToInteger([In] int Valore);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030236)]
        int IntegertoWord([In] int Value);
        /// <summary>
        /// TimeFrame sits between Activity and VAddress, so a positional argument list written for
        /// Enabled_Phone does not fit here. Master defaults to 5 as it does there.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030241)]
        void Enabled_PhonePass([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref short TimeFrame, [In, Out] ref int VAddress, [In, Out] ref short Svr, [Optional, DefaultParameterValue((short)5), In, Out] ref short Master, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003024C)]
        void Read_Band([In] short NBand, [In, Out] ref int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003024D)]
        void Set_Band([In] short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out] ref short Address, [In, Out] ref short Svr, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// DALI_OnOff_Ballast and DALI_OnOff_Group pass Value as a short. The dimmer members below
        /// pass level and Fade as bytes, which limits them to the range 0 to 255.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030258)]
        void DALI_OnOff_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030259)]
        void DALI_OnOff_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025A)]
        void DALI_Dimmer_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025B)]
        void DALI_Dimmer_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// SceneL1 and SceneL2 are passed as by-reference System.Array values, so the server may
        /// hand back different arrays.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025C)]
        void DALI_Go_To_Scene([In] short Master, [In, Out] ref Array SceneL1, [In, Out] ref Array SceneL2, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025D)]
        void HP_ReadStatusDALI([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Every argument, including Master, is an In/Out reference. Cmd is an int here, while
        /// SendFillPacked passes Cmd as a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030270)] [return: MarshalAs(UnmanagedType.BStr)]
        string FillPacket([In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref bool PacWrite, [In, Out] ref int Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd);
        /// <summary>
        /// Value is a by-reference int. Read_Digital_AV below has the same Master and Zone
        /// arguments but no Value and no Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027B)]
        void Set_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027C)]
        void Read_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027D)]
        void Set_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027E)]
        void Read_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027F)]
        void Set_Scenery_AV([In] short Master, [In, Out] ref short Scenery, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// IR_Command is a by-reference System.Array, like the DALI scene arrays.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030280)]
        void IR_Command_AV([In] short Master, [In, Out] ref Array IR_Command, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003028B)]
        void Reset_AV([In] short Master, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// CPU_Address is one-way, while Master, Node and Srv are references. The int result comes
        /// back directly.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003029B)]
        int VirtualCpu_Address([In] short CPU_Address, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Srv);
        /// <summary>
        /// Value is passed by value with a default of an empty string, so no changes flow back
        /// through it. Code is an optional reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003029E)]
        bool StandbySvr([Optional, DefaultParameterValue(""), In, MarshalAs(UnmanagedType.BStr)] string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302A9)]
        void Status([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Register is a one-way int. Bit is a byte reference and Value is a bool reference
        /// marshaled as VARIANT_BOOL. The int result is separate.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302B9)]
        int WriteBit([In] int Register, [In, Out] ref byte Bit, [In, Out] ref bool Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// SendWrite is a required bool reference placed before the optional Pwr. Its argument
        /// order differs from that of FillPacket.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302C7)]
        void SendFillPacked([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out] ref short Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In, Out] ref bool SendWrite, [Optional, DefaultParameterValue("pippo"), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302D2)]
        void SendEnabled([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Attachment defaults to an empty string. Pwr is optional with no declared default, so it
        /// can be omitted only after Attachment.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302E4)]
        void Service_Email([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Subject, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Attachment, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302EF)]
        void Read_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// StartHour, StartMinute, StopHour and StopMinute are separate required In/Out strings,
        /// whereas Set_Band takes only StartHour and StopHour.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302F0)]
        void Set_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
    }
}
