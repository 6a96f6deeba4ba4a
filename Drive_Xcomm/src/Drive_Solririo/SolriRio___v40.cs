#pragma warning disable CS1591

namespace Drive_Solririo
{
    using System;
    using Drive_Xcomm;
    using System.Runtime.InteropServices;

    /// <summary>
    /// With ComImport and no InterfaceType attribute, the interface is treated as dual. The order
    /// in which members are declared therefore fixes their vtable slots, so inserting, removing or
    /// reordering a member shifts every later slot and breaks early-bound calls even when all
    /// DispIds stay correct. Casting a COM object that does not expose this Guid fails with
    /// InvalidCastException. FHidden only hides the interface from type-library browsers.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [Guid("085BA7B2-D197-44F3-8742-8360D13D8584")]
    [ComImport]
    public interface SolriRio___v40
    {
        /// <summary>
        /// The getter and setter share one dispatch ID as a property get/put pair, and the bool is
        /// marshaled as a VARIANT_BOOL. The [param: In] target applies to the setter's implicit
        /// value parameter.
        /// </summary>
        [DispId(0x68030000)]
        bool DisabledServer { get; [param: In] set; }

        /// <summary>
        /// Only NCard is passed by value; every other argument is copied in and then copied back,
        /// so the server may change the caller's variables. Because this is a COM-imported
        /// interface, C# lets callers omit the ref keyword and pass plain values, and the compiler
        /// creates temporaries whose updated values are discarded. Pwr and Delay are Optional with
        /// no DefaultParameterValue, so when omitted they receive the type's default value.
        /// </summary>
        [DispId(0x60030006)]
        void Enabled_Card([In] int NCard, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr, [In, Out, Optional] ref short Delay);

        /// <summary>
        /// VAddress is an int here, while ReadNumTransAux takes a short for the parameter of the
        /// same name. Each width must match the server's own declaration, and changing only this
        /// side breaks the call.
        /// </summary>
        [DispId(0x60030007)]
        void ReadCard([In] int VAddress, [In, Out] ref short Svr, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);

        /// <summary>
        /// Takes no arguments, and the VARIANT_BOOL result arrives as a managed bool. ConnectWS
        /// below has the same shape under its own dispatch ID.
        /// </summary>
        [DispId(0x60030008)]
        bool ConnectSRV();

        [DispId(0x60030009)]
        bool ConnectWS();

        /// <summary>
        /// PhoneNumber is in-only, but Msg, Srv and Pwr are all in/out, so the server may replace
        /// the message text in the caller's variable. Other members spell the similar parameter
        /// Svr; the names differ, but both are by-reference shorts.
        /// </summary>
        [DispId(0x6003000F)]
        void Send_SMS([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Has the same parameter shape as Send_SMS and Send_Fax and differs only in dispatch ID
        /// and in the name of the first argument. A signature change on the server must be mirrored
        /// for each member separately.
        /// </summary>
        [DispId(0x60030010)]
        void Send_E_Mail([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x60030011)]
        void Send_Fax([In, MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// The return value is a VARIANT, unwrapped into a boxed managed value or null for an empty
        /// variant. Its runtime type depends on what the server stores, so callers must test the
        /// type before casting.
        /// </summary>
        [DispId(0x60030017)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object LocalVoice([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out, Optional] ref short Voice);

        /// <summary>
        /// Uses the same VARIANT return and optional by-reference Voice short as LocalVoice. An
        /// omitted Voice is passed as 0.
        /// </summary>
        [DispId(0x60030018)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object VoiceOnTheNet([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out, Optional] ref short Voice);

        /// <summary>
        /// Port is passed by reference even though it reads like an input, so the server may write
        /// a value back into it. The result is a VARIANT, unwrapped as in LocalVoice.
        /// </summary>
        [DispId(0x6003001F)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object WriteSocket([In, MarshalAs(UnmanagedType.BStr)] string IP, [In, Out] ref int Port, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out, Optional] ref short Srv);

        /// <summary>
        /// Pass goes in as a BSTR, and the returned BSTR is turned into a new managed string by the
        /// marshaler, which frees the unmanaged copy, so the caller releases nothing.
        /// </summary>
        [DispId(0x60030026)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SendPassword([In, MarshalAs(UnmanagedType.BStr)] string Pass);

        /// <summary>
        /// ReadNumTransAux takes a short VAddress and a short Srv, whereas ReadLogCard and
        /// DeleteAllMemoryAux below take an int for both. Callers switching between these members
        /// must convert with care, because a narrowing cast to short silently truncates large
        /// values.
        /// </summary>
        [DispId(0x6003002D)]
        void ReadNumTransAux([In] short VAddress, [In, Out] ref short Srv);

        [DispId(0x6003002E)]
        void ReadLogCard([In] int VAddress, [In, Out] ref int Srv);

        /// <summary>
        /// Pwr is required here, unlike in most later members where it is Optional.
        /// </summary>
        [DispId(0x6003002F)]
        void DeleteAllMemoryAux([In] int VAddress, [In, Out] ref int Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x60030037)]
        short MaxSrv();

        [DispId(0x60030038)]
        short MaxPlc();

        /// <summary>
        /// Ind is passed by value in this member, whereas most later members pass it by reference
        /// alongside Srv.
        /// </summary>
        [DispId(0x60030039)]
        int PlcType([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// DT shares the Address/Ind/Srv/Value/Code parameter pattern used by WR, SV, MY, WL, LDT
        /// and WY. When omitted, ShortDt is passed as false and the optional strings are passed as
        /// null.
        /// </summary>
        [DispId(0x6003003A)]
        int DT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool ShortDt, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// WK0 takes Srv by reference, whereas WK1 below has no Srv parameter at all. The same
        /// holds for the K0/K1 pair, so the two halves of each pair are not interchangeable at call
        /// sites.
        /// </summary>
        [DispId(0x6003003B)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK0([In] short Address, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// PLC_IN and PLC_OUT share a signature and differ only in dispatch ID. Each returns a
        /// VARIANT_BOOL and lets the server update Ind and Srv.
        /// </summary>
        [DispId(0x6003003E)]
        bool PLC_IN([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        [DispId(0x6003003F)]
        bool PLC_OUT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        [DispId(0x60030042)]
        bool WR([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// SV returns an int and takes the optional Value and Code strings. EV below returns an int
        /// with only the three required arguments.
        /// </summary>
        [DispId(0x60030043)]
        int SV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        [DispId(0x60030044)]
        int EV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        [DispId(0x60030045)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK1([In] short Address, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// MX takes only Address, Ind and Srv, whereas MY below adds the optional Value and Code
        /// strings.
        /// </summary>
        [DispId(0x60030046)]
        bool MX([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        [DispId(0x60030047)]
        bool MY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// IH and OH take a short Address, not the string Address used by PLC_IN, MX and similar
        /// members.
        /// </summary>
        [DispId(0x60030048)]
        bool IH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        [DispId(0x60030049)]
        bool OH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        [DispId(0x6003004C)]
        bool WL([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// LDT has exactly the same parameter list as DT and is distinguished only by its dispatch
        /// ID.
        /// </summary>
        [DispId(0x6003004D)]
        int LDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool ShortDt, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// K0 takes Ind by value and Srv by reference. K1 below drops Srv entirely.
        /// </summary>
        [DispId(0x6003004E)]
        bool K0([In] short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        [DispId(0x6003004F)]
        bool K1([In] short Ind, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// The Point string is in-only, and Value and Code are passed back by reference when the
        /// caller supplies them.
        /// </summary>
        [DispId(0x6003005F)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DataPoint([In, MarshalAs(UnmanagedType.BStr)] string Point, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        [DispId(0x6003006F)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string Send_Log([In, MarshalAs(UnmanagedType.BStr)] string Msg);

        [DispId(0x60030077)]
        short MaxEny();

        [DispId(0x60030080)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EnergyData([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// AuxEnergy takes Value as an in-only first argument, unlike most members where Value is a
        /// trailing optional by-reference string. Ind and Srv are required here.
        /// </summary>
        [DispId(0x60030081)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string AuxEnergy([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        [DispId(0x60030082)]
        short CPU_Address([In] short Address, [In, Out] ref short Srv);

        /// <summary>
        /// Four by-reference strings are required and XData1 and XData2 are optional. The short
        /// return value is separate from the strings the server may write back.
        /// </summary>
        [DispId(0x6003008A)]
        short Local_card([In, MarshalAs(UnmanagedType.BStr)] string Num_card, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Ora, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string XData1, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string XData2);

        /// <summary>
        /// Set_Fasce has the same parameter shape as Set_Band at the end of the interface: a band
        /// number, two by-reference strings, Address, Svr and an optional Pwr.
        /// </summary>
        [DispId(0x6003008B)]
        void Set_Fasce([In] short Num_Fascia, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Fine, [In, Out] ref short Address, [In, Out] ref short Svr, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);

        [DispId(0x60030093)]
        void Busy([In] int Code, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Data);

        /// <summary>
        /// In FrameCapture NameFile is in-only, while VideoCapture below passes NameFile by
        /// reference, so there the server may rewrite the caller's file-name variable.
        /// </summary>
        [DispId(0x60030094)]
        void FrameCapture([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [In, Out, Optional] ref short Srv);

        [DispId(0x60030095)]
        void VideoCapture([In] short TimeRecorder, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In, Out, Optional] ref short Srv);

        /// <summary>
        /// SetUpperLimit and SetLowerLimit share one signature, and an omitted Srv is passed as 0.
        /// </summary>
        [DispId(0x60030096)]
        void SetUpperLimit([In] short Value, [In, Out, Optional] ref short Srv);

        [DispId(0x60030097)]
        void SetLowerLimit([In] short Value, [In, Out, Optional] ref short Srv);

        [DispId(0x60030098)]
        void MyVideo([In] int Destination, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In, Out, Optional] ref short Srv);

        /// <summary>
        /// VirtualAddress widens a short argument to an int result. VirtualCpu_Address later takes
        /// the same short and adds Master and Node by reference.
        /// </summary>
        [DispId(0x6003009E)]
        int VirtualAddress([In] short CPU_Address, [In, Out] ref short Srv);

        /// <summary>
        /// The result is a 32-bit float, so callers comparing timings should allow for
        /// single-precision rounding.
        /// </summary>
        [DispId(0x600300A3)]
        float TaskTime([In] int Process, [In, Out] ref short Srv);

        /// <summary>
        /// SysCnf takes only the command. SysCnfAux and SysCnfPlc add an optional by-reference
        /// Value, and when it is omitted they receive null.
        /// </summary>
        [DispId(0x600300A4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnf([In, MarshalAs(UnmanagedType.BStr)] string Command);

        [DispId(0x600300B1)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MSV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// MEV returns a BSTR-marshaled string like MSV but adds the optional Value and Code
        /// strings.
        /// </summary>
        [DispId(0x600300B2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MEV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        [DispId(0x600300BA)]
        void ResetInput([In] short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x600300C2)]
        void SetLedPRX([In] short ValueLed, [In, Out] ref short ValueBuzzer, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// ResetOneInput has a required Pwr. ResetOneInputIO later extends the same call with
        /// MasterIO, SlaveIO and IS_Slave.
        /// </summary>
        [DispId(0x600300CA)]
        void ResetOneInput([In] short Num_Inp, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x600300D2)]
        void WriteDSPBuzzer([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x600300D3)]
        void WriteDSPBackLight([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Nine by-reference shorts follow one another here, so swapping two positional arguments
        /// still compiles. Named arguments, which work with COM interfaces, keep call sites
        /// readable and checkable.
        /// </summary>
        [DispId(0x600300D4)]
        void DSPWriteMsg([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out] ref short Num_Line, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Only the first line is in-only; MsgL2 and MsgL3 are in/out, so the server may overwrite
        /// the caller's variables. DSPWrite4Msg below follows the same rule for MsgL2 to MsgL4.
        /// </summary>
        [DispId(0x600300D5)]
        void DSPWrite3Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x600300D6)]
        void DSPWrite4Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x600300D7)]
        void ReadDisplay([In] short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x600300DF)]
        void ResetButtonDSP([In] short Button, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// An omitted Value is passed as null, since it has no explicit default.
        /// </summary>
        [DispId(0x600300F0)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfAux([In, MarshalAs(UnmanagedType.BStr)] string Command, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);

        [DispId(0x600300F1)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfPlc([In, MarshalAs(UnmanagedType.BStr)] string Command, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// This is one of the few members with no by-reference arguments, so nothing is written
        /// back to the caller.
        /// </summary>
        [DispId(0x600300F2)]
        void ProcessName([In, MarshalAs(UnmanagedType.BStr)] string Name);

        /// <summary>
        /// WordOut is passed by reference, so the server can rewrite the caller's string.
        /// </summary>
        [DispId(0x600300FA)]
        void SetAllOutput([In, Out, MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x600300FB)]
        void SubCode([In] int Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x600300FC)]
        void ReadLogCassaforte([In] short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// CodeImp is the only by-value argument. The eight following arguments are in/out, and an
        /// omitted Data1 or Data2 is passed as 0.
        /// </summary>
        [DispId(0x60030112)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WriteCard([In] int CodeImp, [In, Out] ref int CardNum, [In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In, Out] ref short Timeframes, [In, Out, Optional] ref int Data1, [In, Out, Optional] ref int Data2);

        /// <summary>
        /// CodeB and LivB are optional and come after the optional Pwr, so a caller supplying CodeB
        /// while skipping Pwr must use named arguments.
        /// </summary>
        [DispId(0x6003011B)]
        void WriteValidCode([In] int CodeA, [In, Out] ref short LivA, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref int CodeB, [In, Out, Optional] ref short LivB);

        /// <summary>
        /// value1, value2, Ind and Srv are required by-reference arguments. Code and value3 to
        /// Value8 are optional and default to null when omitted.
        /// </summary>
        [DispId(0x60030126)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string value3, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value4, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value5, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value6, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value7, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value8);

        [DispId(0x6003012F)]
        void SetOutPrx([In] int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// WY has the same parameter list as WR under a different dispatch ID.
        /// </summary>
        [DispId(0x6003013E)]
        bool WY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// A BSTR input yields a single unsigned byte, so the result never exceeds 255.
        /// </summary>
        [DispId(0x60030147)]
        byte ByteDecode([In, MarshalAs(UnmanagedType.BStr)] string CodeByte);

        [DispId(0x60030150)]
        void CommandScene([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x60030151)]
        void ReadDimmer([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Register is passed by value, while Value is a by-reference short the server may
        /// overwrite.
        /// </summary>
        [DispId(0x60030152)]
        void WriteDimmer([In] short Register, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x6003015B)]
        void StartServer();

        [DispId(0x6003015C)]
        void StartWorkstation();

        /// <summary>
        /// ISActive is an in/out VARIANT_BOOL, so the caller's bool can change even though the int
        /// return carries a separate result.
        /// </summary>
        [DispId(0x6003015D)]
        int SerchApp([In, MarshalAs(UnmanagedType.BStr)] string myName, [In, Out] ref bool ISActive);

        /// <summary>
        /// lForm is marshaled as an IDispatch pointer, so the argument must be something COM can
        /// expose through IDispatch. Because it is passed by reference, the callee may hand back a
        /// different object.
        /// </summary>
        [DispId(0x60030177)]
        void LockMouse([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lForm);

        [DispId(0x60030178)]
        void UnlockMouse();

        [DispId(0x60030189)]
        bool Ext_Process_Flag([In] short Flag, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);

        [DispId(0x60030192)]
        void WriteEnabledCnfDSP([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x60030193)]
        void WriteDSPSetting([In, MarshalAs(UnmanagedType.BStr)] string Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x6003019C)]
        void MultimediaPlayer([In, MarshalAs(UnmanagedType.BStr)] string Cmd, [In, Out] ref short Id, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Four by-reference strings are required, and any of them may be rewritten by the server
        /// alongside the returned string.
        /// </summary>
        [DispId(0x6003019E)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IntSyswin([In] short key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// CounterIn1, CounterIn2 and CounterIn3 share one signature and differ only in dispatch
        /// ID. Taking the wrong member compiles without complaint.
        /// </summary>
        [DispId(0x600301A8)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn1([In] short Ind, [In, Out] ref short Srv);

        [DispId(0x600301A9)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn2([In] short Ind, [In, Out] ref short Srv);

        [DispId(0x600301AA)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn3([In] short Ind, [In, Out] ref short Srv);

        [DispId(0x600301AB)]
        void ReadCounter([In] short Ind, [In, Out] ref short Srv);

        [DispId(0x600301AC)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ObjVersion();

        /// <summary>
        /// Value carries an explicit empty-string default, whereas Code has none and is passed as
        /// null when omitted.
        /// </summary>
        [DispId(0x600301BB)]
        int DTHP([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short NumReg, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// The return type Flag comes from the Drive_Xcomm namespace imported above, and its
        /// marshaling follows that type's declaration. WordDecode returns the same type.
        /// </summary>
        [DispId(0x600301BC)]
        Flag HP_ReadIO([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Value defaults to "*" when omitted, the only such default in this interface. Root, key,
        /// Section and nameValue are required and may be rewritten by the server.
        /// </summary>
        [DispId(0x600301C6)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string XML([In, MarshalAs(UnmanagedType.BStr)] string Registry, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Root, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Section, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [Optional, DefaultParameterValue("*"), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Buffer is an int passed by value, and the result is a 32-bit float.
        /// </summary>
        [DispId(0x600301D9)]
        float BufferCount([In] int Buffer, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Pause is an ordinary by-value optional parameter. The C# default of 10 is stored as
        /// metadata, so callers that omit it pass 10.
        /// </summary>
        [DispId(0x600301DB)]
        void CallFilter([In] int Pause = 10);

        /// <summary>
        /// Index is passed by value, and Ind and Srv by reference. The optional Pwr has no explicit
        /// default, so it is null when omitted.
        /// </summary>
        [DispId(0x600301E6)]
        void ReadDaikinMode([In] short Index, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x600301F1)]
        void HP_ReadConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// The write variant adds a required Pwr that the read variant above lacks. Value is in/out
        /// in both.
        /// </summary>
        [DispId(0x600301F2)]
        void HP_WriteConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x600301F3)]
        void HP_ReadChrono([In] short DayWeek, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Fifteen arguments are accepted, including eight consecutive Hour shorts, so named
        /// arguments help guard against positional mix-ups. Pwr is required.
        /// </summary>
        [DispId(0x600301F4)]
        void HP_WriteChrono([In] short Master, [In, Out] ref short Node, [In, Out] ref short Group, [In, Out] ref short Hour1, [In, Out] ref short Hour2, [In, Out] ref short Hour3, [In, Out] ref short Hour4, [In, Out] ref short Hour5, [In, Out] ref short Hour6, [In, Out] ref short Hour7, [In, Out] ref short Hour8, [In, Out] ref short DayWeek, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x600301F5)]
        void ResetOneInputIO([In] short Num_Inp, [In, Out] ref short MasterIO, [In, Out] ref short SlaveIO, [In, Out] ref bool IS_Slave, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Mode is a by-value byte. Attended is passed as false when omitted, and Pwr defaults to
        /// an empty string.
        /// </summary>
        [DispId(0x60030200)]
        void DMX_SetValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Value, [In, Out] ref short Delay1, [In, Out] ref short Delay2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool Attended, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x60030201)]
        void DMX_ReadValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);

        [DispId(0x60030202)]
        void DMX_ReadDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Value is a byte here but a short in DMX_SetValue, so values above 255 must be narrowed
        /// by the caller before this call.
        /// </summary>
        [DispId(0x60030203)]
        void DMX_WriteDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref byte Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x60030204)]
        void DMX_Reset([In] short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// WriteValue and ReadValue share an identical parameter list, in which Ind is an int
        /// unlike the short Ind used by most members.
        /// </summary>
        [DispId(0x6003020F)]
        void WriteValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x60030210)]
        void ReadValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x60030211)]
        Flag WordDecode([In] int WordValue);

        /// <summary>
        /// Master defaults to 5 when omitted, and the optional Pwr after it has no default, so it
        /// is null.
        /// </summary>
        [DispId(0x6003021C)]
        void Enabled_Phone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [Optional, DefaultParameterValue((short)5), In, Out] ref short Master, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x6003021D)]
        void DeleteGsmLog([In] int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref bool MasterHP);

        /// <summary>
        /// NumLog defaults to 65535, a value that fits the int parameter but would not fit in a
        /// short. MasterHP is a bool here and in DeleteGsmLog.
        /// </summary>
        [DispId(0x6003021E)]
        void ReadGsmLog([In] int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref bool MasterHP, [Optional, DefaultParameterValue(65535), In, Out] ref int NumLog);

        /// <summary>
        /// MasterHP is a short defaulting to 0 in CheckPhone, ReadPhone and DeleteAllPhone,
        /// although the GSM log members above declare it as a bool.
        /// </summary>
        [DispId(0x6003021F)]
        void CheckPhone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue((short)0), In, Out] ref short MasterHP);

        [DispId(0x60030220)]
        void ReadPhone([In] int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue((short)0), In, Out] ref short MasterHP);

        [DispId(0x60030221)]
        void DeleteAllPhone([In] int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue((short)0), In, Out] ref short MasterHP);

        /// <summary>
        /// MyMonth is an optional byte, passed as 0 when omitted, and both optional strings are
        /// passed as null.
        /// </summary>
        [DispId(0x60030222)]
        void Log_Show([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [In, Out, Optional] ref byte MyMonth, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string MyYear, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string RootData);

        /// <summary>
        /// Send_SMS_HP matches Send_SMS but inserts a by-reference Ind before Srv.
        /// </summary>
        [DispId(0x6003022A)]
        void Send_SMS_HP([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Both conversions map an int argument to an int result with no by-reference outputs.
        /// </summary>
        [DispId(0x60030235)]
        int WordToInteger([In] int Valore);

        [DispId(0x60030236)]
        int IntegertoWord([In] int Value);

        /// <summary>
        /// Enabled_PhonePass is Enabled_Phone with an extra by-reference TimeFrame before VAddress.
        /// Master again defaults to 5.
        /// </summary>
        [DispId(0x60030241)]
        void Enabled_PhonePass([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref short TimeFrame, [In, Out] ref int VAddress, [In, Out] ref short Svr, [Optional, DefaultParameterValue((short)5), In, Out] ref short Master, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x6003024C)]
        void Read_Band([In] short NBand, [In, Out] ref int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x6003024D)]
        void Set_Band([In] short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out] ref short Address, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// DALI_OnOff_Ballast and DALI_OnOff_Group share their shape, taking Master by value and
        /// the rest by reference.
        /// </summary>
        [DispId(0x60030258)]
        void DALI_OnOff_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x60030259)]
        void DALI_OnOff_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// level and Fade are by-reference bytes, so each is limited to 0 to 255.
        /// </summary>
        [DispId(0x6003025A)]
        void DALI_Dimmer_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x6003025B)]
        void DALI_Dimmer_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// SceneL1 and SceneL2 are passed as by-reference System.Array values, so the server may
        /// replace either array.
        /// </summary>
        [DispId(0x6003025C)]
        void DALI_Go_To_Scene([In] short Master, [In, Out] ref Array SceneL1, [In, Out] ref Array SceneL2, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x6003025D)]
        void HP_ReadStatusDALI([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Every argument is passed by reference. Cmd is an int here but a short in SendFillPacked,
        /// and PacWrite corresponds to SendWrite there.
        /// </summary>
        [DispId(0x60030270)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FillPacket([In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref bool PacWrite, [In, Out] ref int Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd);

        [DispId(0x6003027B)]
        void Set_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x6003027C)]
        void Read_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Set_Analog_AV carries Value as an int, as Set_Digital_AV does, and adds a by-reference
        /// Command short.
        /// </summary>
        [DispId(0x6003027D)]
        void Set_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x6003027E)]
        void Read_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref short Ind, [In, Out] ref short Srv);

        [DispId(0x6003027F)]
        void Set_Scenery_AV([In] short Master, [In, Out] ref short Scenery, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// IR_Command is a by-reference System.Array, which the server may replace.
        /// </summary>
        [DispId(0x60030280)]
        void IR_Command_AV([In] short Master, [In, Out] ref Array IR_Command, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x6003028B)]
        void Reset_AV([In] short Master, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x6003029B)]
        int VirtualCpu_Address([In] short CPU_Address, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Srv);

        /// <summary>
        /// Value is a by-value optional string with an empty-string default. Code is by reference
        /// with no default, so it is null when omitted.
        /// </summary>
        [DispId(0x6003029E)]
        bool StandbySvr([In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        [DispId(0x600302A9)]
        void Status([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Bit is a byte and Value is a VARIANT_BOOL, and both are written back. Register is passed
        /// by value.
        /// </summary>
        [DispId(0x600302B9)]
        int WriteBit([In] int Register, [In, Out] ref byte Bit, [In, Out] ref bool Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// The default for Pwr is a fixed nonempty literal, not the empty string used by the
        /// neighbouring members, so omitting Pwr here still passes a value.
        /// </summary>
        [DispId(0x600302C7)]
        void SendFillPacked([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out] ref short Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In, Out] ref bool SendWrite, [Optional, DefaultParameterValue("pippo"), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x600302D2)]
        void SendEnabled([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Attachment defaults to an empty string, while Pwr has no default and is passed as null
        /// when omitted.
        /// </summary>
        [DispId(0x600302E4)]
        void Service_Email([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Subject, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Attachment, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(0x600302EF)]
        void Read_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// StartHour, StartMinute, StopHour and StopMinute are separate by-reference strings. In
        /// the earlier Set_Band, each time is a single string.
        /// </summary>
        [DispId(0x600302F0)]
        void Set_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
    }
}
