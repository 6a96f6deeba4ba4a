/*
 * Declares a managed view of a COM interface so .NET code can call an external COM object through
 * this set of operations. Each member maps to a slot in that object's interface and to a dispatch
 * ID. The runtime marshals the arguments: strings as BSTRs, object returns as VARIANTs, Array
 * parameters as SAFEARRAYs and bools as VARIANT_BOOLs. Most calls take [In, Out] ref arguments, so
 * the COM side receives the caller's values and may overwrite them before returning. The interface
 * holds no state of its own; any state shared between calls lives inside the COM object.
 */
namespace Drive_Xcomm
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with a Guid means the runtime generates no implementation: an instance is obtained
    /// from a COM object whose QueryInterface accepts this interface ID. With no InterfaceType
    /// attribute the interface is treated as dual, so early-bound calls go through the vtable in
    /// declaration order. Adding, removing or reordering members shifts every later slot and sends
    /// calls to the wrong native function. A failing HRESULT from any member is raised as a managed
    /// exception, because no member uses PreserveSig.
    /// </summary>
    [ComImport, TypeLibType((short)0x10), Guid("65FC47C7-175E-4195-A1C6-639FD65CEFD4")]
    public interface XComm___v37
    {
        /// <summary>
        /// The getter and setter each take their own vtable slot but share one dispatch ID. The
        /// [param: In] marks the assigned value as marshaled one way only. In COM interop the bool
        /// travels as a VARIANT_BOOL.
        /// </summary>
        [DispId(0x68030000)]
        bool DisabledServer { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] set; }

        /// <summary>
        /// NCard goes to the COM side only, while Activity, VAddress, Svr, Pwr and Delay are copied
        /// in and back out, so the caller's variables may hold different values after the call. Pwr
        /// and Delay are optional and may be omitted.
        /// </summary>
        [DispId(0x60030006)]
        void Enabled_Card([In] int NCard, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Optional, In, Out] ref short Delay);
        /// <summary>
        /// VAddress is an int here, matching ReadLogCard and DeleteAllMemoryAux but not
        /// ReadNumTransAux, which takes a short.
        /// </summary>
        [DispId(0x60030007)]
        void ReadCard([In] int VAddress, [In, Out] ref short Svr, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Neither connect method takes arguments. A false return is an ordinary result, whereas a
        /// COM-level failure arrives as an exception.
        /// </summary>
        [DispId(0x60030008)]
        bool ConnectSRV();
        [DispId(0x60030009)]
        bool ConnectWS();
        /// <summary>
        /// Send_SMS, Send_E_Mail and Send_Fax share one shape: the first string is in-only and Msg,
        /// Srv and Pwr round-trip. None of these parameters is optional, unlike the parameters of
        /// Service_Email.
        /// </summary>
        [DispId(0x6003000f)]
        void Send_SMS([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x60030010)]
        void Send_E_Mail([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x60030011)]
        void Send_Fax([In, MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// UnmanagedType.Struct on an object return marshals a VARIANT, so the caller receives
        /// whatever runtime type the COM side placed in it and must test that type before using it.
        /// </summary>
        [DispId(0x60030017)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object LocalVoice([In, MarshalAs(UnmanagedType.BStr)] string Msg, [Optional, In, Out] ref short Voice);
        [DispId(0x60030018)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object VoiceOnTheNet([In, MarshalAs(UnmanagedType.BStr)] string Msg, [Optional, In, Out] ref short Voice);
        /// <summary>
        /// Port is passed by reference as an int, so the callee can change the caller's port
        /// variable. Srv is optional here, unlike in most other members.
        /// </summary>
        [DispId(0x6003001f)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object WriteSocket([In, MarshalAs(UnmanagedType.BStr)] string IP, [In, Out] ref int Port, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [Optional, In, Out] ref short Srv);
        /// <summary>
        /// Takes one in-only BSTR and returns a new BSTR that is converted to a managed string.
        /// </summary>
        [DispId(0x60030026)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SendPassword([In, MarshalAs(UnmanagedType.BStr)] string Pass);
        /// <summary>
        /// VAddress is a short here, so an int variable must be cast, and values outside
        /// -32768..32767 cannot be passed.
        /// </summary>
        [DispId(0x6003002d)]
        void ReadNumTransAux([In] short VAddress, [In, Out] ref short Srv);
        /// <summary>
        /// Srv is a ref int here and in DeleteAllMemoryAux, rather than the ref short used
        /// elsewhere, so the same short variable cannot be reused for these calls.
        /// </summary>
        [DispId(0x6003002e)]
        void ReadLogCard([In] int VAddress, [In, Out] ref int Srv);
        [DispId(0x6003002f)]
        void DeleteAllMemoryAux([In] int VAddress, [In, Out] ref int Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// MaxSrv, MaxPlc and MaxEny take no arguments and return a 16-bit value computed by the
        /// COM side.
        /// </summary>
        [DispId(0x60030037)]
        short MaxSrv();
        [DispId(0x60030038)]
        short MaxPlc();
        [DispId(0x60030039)]
        int PlcType([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// ShortDt, Value and Code are optional, so a caller may stop after Srv. Trailing optional
        /// arguments are filled in by the compiler when they are omitted.
        /// </summary>
        [DispId(0x6003003a)]
        int DT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out] ref bool ShortDt, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Address is an in-only short. Value and Code are optional round-trip strings, and the
        /// result comes back as a BSTR.
        /// </summary>
        [DispId(0x6003003b)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK0([In] short Address, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// PLC_IN, PLC_OUT, MX, EV and IH share the shape of an address plus ref Ind and ref Srv.
        /// Ind and Srv may be rewritten by the callee.
        /// </summary>
        [DispId(0x6003003e)]
        bool PLC_IN([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [DispId(0x6003003f)]
        bool PLC_OUT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// WR has the same parameter list as WY, WL and MY but a different dispatch ID and vtable
        /// slot, so the method name alone selects the native function.
        /// </summary>
        [DispId(0x60030042)]
        bool WR([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        [DispId(0x60030043)]
        int SV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        [DispId(0x60030044)]
        int EV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// WK1 has the same shape as WK0 but without Srv, and K1 relates to K0 the same way.
        /// </summary>
        [DispId(0x60030045)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK1([In] short Address, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        [DispId(0x60030046)]
        bool MX([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [DispId(0x60030047)]
        bool MY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// IH and OH take the address as an in-only short, whereas MX and MY take it as a BSTR.
        /// </summary>
        [DispId(0x60030048)]
        bool IH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [DispId(0x60030049)]
        bool OH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        [DispId(0x6003004c)]
        bool WL([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// LDT repeats the parameter list of DT, including the optional ref bool ShortDt.
        /// </summary>
        [DispId(0x6003004d)]
        int LDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out] ref bool ShortDt, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        [DispId(0x6003004e)]
        bool K0([In] short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        [DispId(0x6003004f)]
        bool K1([In] short Ind, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Point is in-only. Value and Code are optional and may be rewritten, and the result
        /// string is returned separately from them.
        /// </summary>
        [DispId(0x6003005f)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DataPoint([In, MarshalAs(UnmanagedType.BStr)] string Point, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Takes one message string and returns a string from the COM side. Both directions are
        /// marshaled as BSTRs.
        /// </summary>
        [DispId(0x6003006f)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string Send_Log([In, MarshalAs(UnmanagedType.BStr)] string Msg);
        [DispId(0x60030077)]
        short MaxEny();
        /// <summary>
        /// The result is a BSTR, and Srv is also written back through its reference.
        /// </summary>
        [DispId(0x60030080)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EnergyData([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Value is in-only, while Ind, Srv and the optional Code round-trip.
        /// </summary>
        [DispId(0x60030081)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string AuxEnergy([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// The address-mapping calls differ in width: CPU_Address returns a short, while
        /// VirtualAddress and VirtualCpu_Address return an int. The caller's receiving variable
        /// must match.
        /// </summary>
        [DispId(0x60030082)]
        short CPU_Address([In] short Address, [In, Out] ref short Srv);
        /// <summary>
        /// Returns a short and also writes back level, Data, Ora and the optional XData1 and
        /// XData2. All of the strings are BSTRs.
        /// </summary>
        [DispId(0x6003008a)]
        short Local_card([In, MarshalAs(UnmanagedType.BStr)] string Num_card, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Ora, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string XData1, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string XData2);
        /// <summary>
        /// Set_Fasce has the same parameter list as Set_Band: a short in-only index, two ref
        /// strings, ref Address, ref Svr and an optional Pwr.
        /// </summary>
        [DispId(0x6003008b)]
        void Set_Fasce([In] short Num_Fascia, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Fine, [In, Out] ref short Address, [In, Out] ref short Svr, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Code is an in-only int. The optional Data string round-trips.
        /// </summary>
        [DispId(0x60030093)]
        void Busy([In] int Code, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data);
        /// <summary>
        /// NameFile is in-only here but a ref string in VideoCapture and MyVideo, where the callee
        /// can replace it.
        /// </summary>
        [DispId(0x60030094)]
        void FrameCapture([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [Optional, In, Out] ref short Srv);
        [DispId(0x60030095)]
        void VideoCapture([In] short TimeRecorder, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [Optional, In, Out] ref short Srv);
        /// <summary>
        /// SetUpperLimit and SetLowerLimit pass Value by value as a short, and Srv is optional.
        /// </summary>
        [DispId(0x60030096)]
        void SetUpperLimit([In] short Value, [Optional, In, Out] ref short Srv);
        [DispId(0x60030097)]
        void SetLowerLimit([In] short Value, [Optional, In, Out] ref short Srv);
        /// <summary>
        /// Destination is an in-only int.
        /// </summary>
        [DispId(0x60030098)]
        void MyVideo([In] int Destination, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [Optional, In, Out] ref short Srv);
        [DispId(0x6003009e)]
        int VirtualAddress([In] short CPU_Address, [In, Out] ref short Srv);
        /// <summary>
        /// The result is a 4-byte float, unlike the integer results of most members.
        /// </summary>
        [DispId(0x600300a3)]
        float TaskTime([In] int Process, [In, Out] ref short Srv);
        /// <summary>
        /// SysCnf takes only a command. SysCnfAux and SysCnfPlc add an optional round-trip Value.
        /// </summary>
        [DispId(0x600300a4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnf([In, MarshalAs(UnmanagedType.BStr)] string Command);
        /// <summary>
        /// MSV returns a string and rewrites Ind and Srv. MEV has the same leading parameters plus
        /// optional Value and Code.
        /// </summary>
        [DispId(0x600300b1)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MSV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [DispId(0x600300b2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MEV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// In ResetInput, SetLedPRX and ResetOneInput, Pwr is required, not optional, so a caller
        /// must always supply a string variable.
        /// </summary>
        [DispId(0x600300ba)]
        void ResetInput([In] short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// ValueLed is in-only, while ValueBuzzer, Ind and Srv are ref shorts. These are adjacent
        /// parameters of one type, so a swapped argument compiles without error.
        /// </summary>
        [DispId(0x600300c2)]
        void SetLedPRX([In] short ValueLed, [In, Out] ref short ValueBuzzer, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x600300ca)]
        void ResetOneInput([In] short Num_Inp, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// WriteDSPBuzzer and WriteDSPBackLight share a signature and differ only in dispatch ID
        /// and slot.
        /// </summary>
        [DispId(0x600300d2)]
        void WriteDSPBuzzer([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x600300d3)]
        void WriteDSPBackLight([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Seven ref short parameters follow Msg in a fixed order. The compiler cannot detect a
        /// swapped mode and time value, so arguments must follow the declared order exactly.
        /// </summary>
        [DispId(0x600300d4)]
        void DSPWriteMsg([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out] ref short Num_Line, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// DSPWrite3Msg and DSPWrite4Msg extend DSPWriteMsg with per-line strings in place of
        /// Num_Line. Only the first line is in-only; the later lines are ref.
        /// </summary>
        [DispId(0x600300d5)]
        void DSPWrite3Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x600300d6)]
        void DSPWrite4Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x600300d7)]
        void ReadDisplay([In] short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x600300df)]
        void ResetButtonDSP([In] short Button, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Value is optional. When it is omitted, the compiler supplies a default for the missing
        /// ref argument.
        /// </summary>
        [DispId(0x600300f0)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfAux([In, MarshalAs(UnmanagedType.BStr)] string Command, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);
        [DispId(0x600300f1)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfPlc([In, MarshalAs(UnmanagedType.BStr)] string Command, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// The only member here that takes a single in-only string and returns nothing.
        /// </summary>
        [DispId(0x600300f2)]
        void ProcessName([In, MarshalAs(UnmanagedType.BStr)] string Name);
        /// <summary>
        /// WordOut is passed by reference, so the callee may rewrite the caller's string.
        /// </summary>
        [DispId(0x600300fa)]
        void SetAllOutput([In, Out, MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Code is an in-only int, and both Value and Pwr are optional.
        /// </summary>
        [DispId(0x600300fb)]
        void SubCode([In] int Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x600300fc)]
        void ReadLogCassaforte([In] short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Nine parameters: CodeImp is in-only, the next six round-trip, and Data1 and Data2 are
        /// optional ref ints. The result is returned as a BSTR.
        /// </summary>
        [DispId(0x60030112)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WriteCard([In] int CodeImp, [In, Out] ref int CardNum, [In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In, Out] ref short Timeframes, [Optional, In, Out] ref int Data1, [Optional, In, Out] ref int Data2);
        /// <summary>
        /// The optional CodeB and LivB follow the optional Pwr. To set them positionally, the
        /// caller must also supply Pwr.
        /// </summary>
        [DispId(0x6003011b)]
        void WriteValidCode([In] int CodeA, [In, Out] ref short LivA, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Optional, In, Out] ref int CodeB, [Optional, In, Out] ref short LivB);
        /// <summary>
        /// The twelve parameters hold two required value strings, Ind, Srv and then seven optional
        /// strings. Each string may be rewritten by the callee, and a separate BSTR is returned.
        /// </summary>
        [DispId(0x60030126)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value2, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string value3, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value4, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value5, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value6, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value7, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value8);
        [DispId(0x6003012f)]
        void SetOutPrx([In] int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x6003013e)]
        bool WY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Converts one BSTR argument into a single byte result.
        /// </summary>
        [DispId(0x60030147)]
        byte ByteDecode([In, MarshalAs(UnmanagedType.BStr)] string CodeByte);
        [DispId(0x60030150)]
        void CommandScene([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x60030151)]
        void ReadDimmer([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Register is in-only, while Value, Ind and Srv round-trip as shorts.
        /// </summary>
        [DispId(0x60030152)]
        void WriteDimmer([In] short Register, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// StartServer and StartWorkstation take no arguments and return nothing, so their effect
        /// is visible only through later calls or an exception.
        /// </summary>
        [DispId(0x6003015b)]
        void StartServer();
        [DispId(0x6003015c)]
        void StartWorkstation();
        /// <summary>
        /// The result comes back in two places: the int return value and the ref bool ISActive.
        /// </summary>
        [DispId(0x6003015d)]
        int SerchApp([In, MarshalAs(UnmanagedType.BStr)] string myName, [In, Out] ref bool ISActive);
        /// <summary>
        /// lForm is marshaled as an IDispatch pointer, so the object passed must be exposable
        /// through IDispatch. Because it is by reference, the callee can replace it.
        /// </summary>
        [DispId(0x60030177)]
        void LockMouse([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lForm);
        [DispId(0x60030178)]
        void UnlockMouse();
        /// <summary>
        /// Flag is an in-only short. Value is optional and may come back rewritten.
        /// </summary>
        [DispId(0x60030189)]
        bool Ext_Process_Flag([In] short Flag, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);
        [DispId(0x60030192)]
        void WriteEnabledCnfDSP([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x60030193)]
        void WriteDSPSetting([In, MarshalAs(UnmanagedType.BStr)] string Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Cmd is in-only. Id, Srv and the optional Value round-trip.
        /// </summary>
        [DispId(0x6003019c)]
        void MultimediaPlayer([In, MarshalAs(UnmanagedType.BStr)] string Cmd, [In, Out] ref short Id, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// key is in-only, and the four strings that follow are required and may each be rewritten.
        /// </summary>
        [DispId(0x6003019e)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IntSyswin([In] short key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// CounterIn1, CounterIn2 and CounterIn3 share one signature and differ only in dispatch
        /// ID. ReadCounter takes the same arguments but returns nothing.
        /// </summary>
        [DispId(0x600301a8)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn1([In] short Ind, [In, Out] ref short Srv);
        [DispId(0x600301a9)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn2([In] short Ind, [In, Out] ref short Srv);
        [DispId(0x600301aa)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn3([In] short Ind, [In, Out] ref short Srv);
        [DispId(0x600301ab)]
        void ReadCounter([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Takes no arguments and returns a BSTR produced by the COM object.
        /// </summary>
        [DispId(0x600301ac)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ObjVersion();
        /// <summary>
        /// Value carries a declared default that is used when the caller omits it, while Code is
        /// only marked optional. NumReg sits before Ind and Srv.
        /// </summary>
        [DispId(0x600301bb)]
        int DTHP([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short NumReg, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// The result is a Flag value, marshaled according to that type's own definition.
        /// </summary>
        [DispId(0x600301bc)]
        Flag HP_ReadIO([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Root, key, Section and nameValue are required ref strings. Value has a declared default
        /// that is substituted when it is omitted.
        /// </summary>
        [DispId(0x600301c6)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string XML([In, MarshalAs(UnmanagedType.BStr)] string Registry, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Root, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Section, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("*")] ref string Value);
        /// <summary>
        /// Buffer is an in-only int and the result is a float.
        /// </summary>
        [DispId(0x600301d9)]
        float BufferCount([In] int Buffer, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Pause is a normal C# optional parameter, so CallFilter() passes 10 and CallFilter(50)
        /// passes 50.
        /// </summary>
        [DispId(0x600301db)]
        void CallFilter([In] int Pause = 10);
        /// <summary>
        /// Index is in-only, and the optional Pwr follows Ind and Srv.
        /// </summary>
        [DispId(0x600301e6)]
        void ReadDaikinMode([In] short Index, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// HP_ReadConfiguration and HP_WriteConfiguration share their leading parameters. The write
        /// form adds a required Pwr. In both forms Value is a ref string the callee may overwrite.
        /// </summary>
        [DispId(0x600301f1)]
        void HP_ReadConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [DispId(0x600301f2)]
        void HP_WriteConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// DayWeek is in-only here but a ref parameter near the end of HP_WriteChrono.
        /// </summary>
        [DispId(0x600301f3)]
        void HP_ReadChrono([In] short DayWeek, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Fifteen parameters, including eight adjacent ref short Hour slots. Because they share
        /// one type, a misplaced argument compiles and is sent to the wrong slot.
        /// </summary>
        [DispId(0x600301f4)]
        void HP_WriteChrono([In] short Master, [In, Out] ref short Node, [In, Out] ref short Group, [In, Out] ref short Hour1, [In, Out] ref short Hour2, [In, Out] ref short Hour3, [In, Out] ref short Hour4, [In, Out] ref short Hour5, [In, Out] ref short Hour6, [In, Out] ref short Hour7, [In, Out] ref short Hour8, [In, Out] ref short DayWeek, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// IS_Slave is a ref bool between the two short IO indexes and Ind. Pwr is required.
        /// </summary>
        [DispId(0x600301f5)]
        void ResetOneInputIO([In] short Num_Inp, [In, Out] ref short MasterIO, [In, Out] ref short SlaveIO, [In, Out] ref bool IS_Slave, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Mode is an in-only byte. Attended is an optional ref bool, and Pwr has a declared
        /// default for callers that omit it.
        /// </summary>
        [DispId(0x60030200)]
        void DMX_SetValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Value, [In, Out] ref short Delay1, [In, Out] ref short Delay2, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out] ref bool Attended, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        [DispId(0x60030201)]
        void DMX_ReadValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [DispId(0x60030202)]
        void DMX_ReadDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Value is a ref byte here, not a short as in DMX_SetValue, so only 0..255 fits. Passing
        /// 300 requires a cast that truncates it to 44.
        /// </summary>
        [DispId(0x60030203)]
        void DMX_WriteDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref byte Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Ind is in-only, and Pwr has a declared default that is used when it is omitted.
        /// </summary>
        [DispId(0x60030204)]
        void DMX_Reset([In] short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// WriteValue and ReadValue have identical parameter lists, with Ind as a ref int rather
        /// than the usual short. Data is rewritten by the callee in both.
        /// </summary>
        [DispId(0x6003020f)]
        void WriteValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        [DispId(0x60030210)]
        void ReadValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Converts an int argument into a Flag value returned by the COM side.
        /// </summary>
        [DispId(0x60030211)]
        Flag WordDecode([In] int WordValue);
        /// <summary>
        /// When Master is omitted, the declared default passes 5. Enabled_PhonePass adds TimeFrame
        /// but keeps the same default.
        /// </summary>
        [DispId(0x6003021c)]
        void Enabled_Phone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [Optional, In, Out, DefaultParameterValue((short)5)] ref short Master, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// MasterHP is an optional ref bool in DeleteGsmLog and ReadGsmLog, whereas the phone-list
        /// methods declare MasterHP as a short.
        /// </summary>
        [DispId(0x6003021d)]
        void DeleteGsmLog([In] int Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr, [Optional, In, Out] ref bool MasterHP);
        /// <summary>
        /// When NumLog is omitted it receives 0xffff, which fits within the int parameter without
        /// sign change.
        /// </summary>
        [DispId(0x6003021e)]
        void ReadGsmLog([In] int Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr, [Optional, In, Out] ref bool MasterHP, [Optional, In, Out, DefaultParameterValue(0xffff)] ref int NumLog);
        /// <summary>
        /// MasterHP defaults to 0 when omitted. Ind is a ref int, while Srv stays a short.
        /// </summary>
        [DispId(0x6003021f)]
        void CheckPhone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref int Ind, [In, Out] ref short Srv, [Optional, In, Out, DefaultParameterValue((short)0)] ref short MasterHP);
        [DispId(0x60030220)]
        void ReadPhone([In] int Ind, [In, Out] ref short Srv, [Optional, In, Out, DefaultParameterValue((short)0)] ref short MasterHP);
        [DispId(0x60030221)]
        void DeleteAllPhone([In] int Ind, [In, Out] ref short Srv, [Optional, In, Out, DefaultParameterValue((short)0)] ref short MasterHP);
        /// <summary>
        /// MyMonth is an optional ref byte, while MyYear and RootData are optional ref strings.
        /// </summary>
        [DispId(0x60030222)]
        void Log_Show([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [Optional, In, Out] ref byte MyMonth, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string MyYear, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string RootData);
        /// <summary>
        /// Compared with Send_SMS, this form adds ref Ind between Msg and Srv, so the two are not
        /// interchangeable at the call site.
        /// </summary>
        [DispId(0x6003022a)]
        void Send_SMS_HP([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// WordToInteger and IntegertoWord both map an int argument to an int result computed by
        /// the COM object.
        /// </summary>
        [DispId(0x60030235)]
        int WordToInteger([In] int Valore);
        [DispId(0x60030236)]
        int IntegertoWord([In] int Value);
        [DispId(0x60030241)]
        void Enabled_PhonePass([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref short TimeFrame, [In, Out] ref int VAddress, [In, Out] ref short Svr, [Optional, In, Out, DefaultParameterValue((short)5)] ref short Master, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind is a ref int here, while Set_Band keeps a ref short Address.
        /// </summary>
        [DispId(0x6003024c)]
        void Read_Band([In] short NBand, [In, Out] ref int Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        [DispId(0x6003024d)]
        void Set_Band([In] short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out] ref short Address, [In, Out] ref short Svr, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// The on/off and dimmer calls take Master in-only. Line, the ballast or group number, Ind
        /// and Srv round-trip. The dimmer forms carry level and Fade as ref bytes, limited to
        /// 0..255.
        /// </summary>
        [DispId(0x60030258)]
        void DALI_OnOff_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        [DispId(0x60030259)]
        void DALI_OnOff_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        [DispId(0x6003025a)]
        void DALI_Dimmer_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        [DispId(0x6003025b)]
        void DALI_Dimmer_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// SceneL1 and SceneL2 are marshaled as SAFEARRAYs, and by reference, so the callee may
        /// hand back replacement arrays.
        /// </summary>
        [DispId(0x6003025c)]
        void DALI_Go_To_Scene([In] short Master, [In, Out] ref Array SceneL1, [In, Out] ref Array SceneL2, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        [DispId(0x6003025d)]
        void HP_ReadStatusDALI([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Every argument is by reference, so Master, Node, PacWrite, Cmd and subCmd may all change
        /// in addition to the returned string.
        /// </summary>
        [DispId(0x60030270)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FillPacket([In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref bool PacWrite, [In, Out] ref int Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd);
        /// <summary>
        /// Set_Digital_AV and Set_Analog_AV send Value as a ref int. The read forms omit Value and
        /// Pwr.
        /// </summary>
        [DispId(0x6003027b)]
        void Set_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        [DispId(0x6003027c)]
        void Read_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [DispId(0x6003027d)]
        void Set_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        [DispId(0x6003027e)]
        void Read_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [DispId(0x6003027f)]
        void Set_Scenery_AV([In] short Master, [In, Out] ref short Scenery, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// IR_Command is passed as a SAFEARRAY by reference.
        /// </summary>
        [DispId(0x60030280)]
        void IR_Command_AV([In] short Master, [In, Out] ref Array IR_Command, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        [DispId(0x6003028b)]
        void Reset_AV([In] short Master, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        [DispId(0x6003029b)]
        int VirtualCpu_Address([In] short CPU_Address, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Srv);
        /// <summary>
        /// Value is in-only with a declared default, unlike most strings here, so the callee cannot
        /// return a changed Value.
        /// </summary>
        [DispId(0x6003029e)]
        bool StandbySvr([Optional, In, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        [DispId(0x600302a9)]
        void Status([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Register is an in-only int. Bit is a ref byte and Value a ref bool, both of which may be
        /// rewritten, and the int result is returned separately.
        /// </summary>
        [DispId(0x600302b9)]
        int WriteBit([In] int Register, [In, Out] ref byte Bit, [In, Out] ref bool Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Cmd is a ref short here, while FillPacket takes its Cmd as a ref int, so one variable
        /// cannot serve both calls.
        /// </summary>
        [DispId(0x600302c7)]
        void SendFillPacked([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out] ref short Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In, Out] ref bool SendWrite, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("pippo")] ref string Pwr);
        [DispId(0x600302d2)]
        void SendEnabled([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Subject and Msg are required ref strings. Attachment has a declared default, and Pwr is
        /// only marked optional.
        /// </summary>
        [DispId(0x600302e4)]
        void Service_Email([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Subject, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Attachment, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x600302ef)]
        void Read_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// The start and stop times travel as four separate ref strings for hour and minute, in
        /// start-hour, start-minute, stop-hour, stop-minute order.
        /// </summary>
        [DispId(0x600302f0)]
        void Set_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
    }
}
