/*
 * Declares the managed view of a COM interface, through which .NET code calls into an external COM
 * object via a runtime callable wrapper. No logic lives here: each member only states how its
 * arguments and results cross the COM boundary, using BSTR strings, VARIANT_BOOL booleans and
 * VARIANT results. Most members pass their values by ref with [In, Out], so the COM side can
 * overwrite the caller's variables, and the callers see the new values after the call. Many
 * members end in the same run of ref short Ind, ref short Srv and an optional ref string Pwr.
 * Declaration order and DispIds must match the native type for early-bound and late-bound calls to
 * reach the right method.
 */
namespace Drive_Xcomm
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport plus the Guid make the runtime get this interface from a COM object by
    /// QueryInterface on that IID, and casting an object that lacks it throws InvalidCastException.
    /// With no InterfaceType attribute the interface is treated as dual, so early-bound calls use
    /// vtable slots in declaration order: reordering, inserting or removing members shifts every
    /// later slot, and calls land on the wrong native method. A failing HRESULT from any member
    /// surfaces as an exception, usually COMException, not as a return value.
    /// </summary>
    [ComImport, Guid("F6A61083-0458-42FE-803A-894B1FCEEB4F"), TypeLibType((short) 0x10)]
    public interface XComm___v38
    {

        /// <summary>
        /// The getter and setter share one DispId, and COM tells them apart by invoke kind (propget
        /// or propput). A late-bound caller therefore reads and writes the property through the
        /// same id. The bool is marshaled as VARIANT_BOOL, as for every bool in this interface.
        /// </summary>
        [DispId(0x68030000)]
        bool DisabledServer { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] [param: In] set; }

        /// <summary>
        /// NCard goes in by value and never comes back. Activity, VAddress, Svr, Pwr and Delay are
        /// in/out, so the COM object may rewrite them and callers must pass variables whose change
        /// they can accept. C# allows omitting the ref keyword on calls to COM interfaces, and also
        /// allows omitting Pwr and Delay. When omitted, the compiler supplies the type's default
        /// for each, so Delay arrives as 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030006)]
        void Enabled_Card([In] int NCard, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref short Delay);
        /// <summary>
        /// Here VAddress is passed by value as an int, while Enabled_Card takes the same-named
        /// parameter by ref. So the address given here cannot come back changed, but Svr and the
        /// optional Pwr can.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030007)]
        void ReadCard([In] int VAddress, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// The VARIANT_BOOL result becomes a managed bool. ConnectWS below has the same shape under
        /// its own DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030008)]
        bool ConnectSRV();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030009)]
        bool ConnectWS();
        /// <summary>
        /// PhoneNumber is by value, so any change the COM side makes to it is not returned. Msg,
        /// Srv and Pwr are in/out and none of them is optional, so all four arguments must be
        /// supplied.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000f)]
        void Send_SMS([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, MarshalAs(UnmanagedType.BStr), Out] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Send_E_Mail has the same parameter list as Send_SMS, with Address in place of
        /// PhoneNumber, and its own DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030010)]
        void Send_E_Mail([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, MarshalAs(UnmanagedType.BStr), Out] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Send_Fax also has the Send_SMS parameter shape. A caller moving between these three
        /// methods keeps the same argument order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030011)]
        void Send_Fax([In, MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In, MarshalAs(UnmanagedType.BStr), Out] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// The result is marshaled as a VARIANT, so the managed object's runtime type follows the
        /// variant the COM side fills in: for example a string for VT_BSTR, or null for VT_EMPTY.
        /// Callers should test the type before casting. Voice is optional and arrives as 0 when
        /// omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030017)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object LocalVoice([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out, Optional] ref short Voice);
        /// <summary>
        /// VoiceOnTheNet has exactly the LocalVoice signature and VARIANT result, under a different
        /// DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030018)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object VoiceOnTheNet([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out, Optional] ref short Voice);
        /// <summary>
        /// Port is a 32-bit ref int, so any port number fits. Msg is in/out and may be rewritten by
        /// the COM side. The result is a VARIANT-typed object like LocalVoice's, and Srv may be
        /// omitted (0).
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001f)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object WriteSocket([In, MarshalAs(UnmanagedType.BStr)] string IP, [In, Out] ref int Port, [In, MarshalAs(UnmanagedType.BStr), Out] ref string Msg, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// Pass goes in by value and is never written back. The result is a new BSTR converted to a
        /// managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030026)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SendPassword([In, MarshalAs(UnmanagedType.BStr)] string Pass);
        /// <summary>
        /// VAddress is a short here, unlike the int taken by ReadCard and ReadLogCard, so values
        /// above 32767 cannot be passed. An unchecked cast of 40000 to short wraps to -25536 before
        /// the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002d)]
        void ReadNumTransAux([In] short VAddress, [In, Out] ref short Srv);
        /// <summary>
        /// Srv is a ref int here, while most members use ref short. A short variable passed by ref
        /// will not compile, so callers need an int variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002e)]
        void ReadLogCard([In] int VAddress, [In, Out] ref int Srv);
        /// <summary>
        /// Pwr is required here, with no Optional attribute, and Srv is again an int, as in
        /// ReadLogCard.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002f)]
        void DeleteAllMemoryAux([In] int VAddress, [In, Out] ref int Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// MaxSrv takes no arguments and returns a 16-bit value. MaxPlc and MaxEny further down
        /// share this shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030037)]
        short MaxSrv();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030038)]
        short MaxPlc();
        /// <summary>
        /// Ind is passed by value and only Srv can come back changed. The result is a 32-bit int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030039)]
        int PlcType([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// ShortDt, Value and Code are optional. An omitted ShortDt arrives as false. The int
        /// result comes back alongside any rewritten Ind, Srv, Value or Code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003a)]
        int DT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool ShortDt, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Value, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Code);
        /// <summary>
        /// Address is a by-value short rather than the string used by DT. The result is a BSTR, and
        /// Value and Code may be omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003b)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK0([In] short Address, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Value, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Code);
        /// <summary>
        /// Address is a string passed by value, while Ind and Srv are in/out shorts. PLC_OUT below
        /// has exactly this signature.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003e)]
        bool PLC_IN([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003f)]
        bool PLC_OUT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// WR, SV, MY, WL and WY share this parameter list (Address, Ind, Srv, optional Value,
        /// optional Code). They differ only in DispId and in returning bool or, for SV, int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030042)]
        bool WR([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Value, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030043)]
        int SV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Value, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Code);
        /// <summary>
        /// EV drops the Value and Code parameters that SV carries and returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030044)]
        int EV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Unlike WK0, WK1 takes no Srv. The only things that can be written back are the optional
        /// Value and Code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030045)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK1([In] short Address, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Value, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Code);
        /// <summary>
        /// MX takes the same three parameters as PLC_IN and PLC_OUT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030046)]
        bool MX([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030047)]
        bool MY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Value, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Code);
        /// <summary>
        /// IH takes Address as a by-value short, where MX takes a string, so the two cannot be
        /// swapped without changing the argument type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030048)]
        bool IH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// OH adds the optional Value and Code pair to IH's short address.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030049)]
        bool OH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Value, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004c)]
        bool WL([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Value, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Code);
        /// <summary>
        /// LDT repeats DT's parameter list exactly, including the optional ShortDt flag that
        /// defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004d)]
        int LDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool ShortDt, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Value, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Code);
        /// <summary>
        /// K0 takes Ind by value, so it never comes back changed. K1 below also drops Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004e)]
        bool K0([In] short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Value, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004f)]
        bool K1([In] short Ind, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Value, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Code);
        /// <summary>
        /// Point goes in by value. The BSTR result and the optional Value and Code are the outputs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003005f)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DataPoint([In, MarshalAs(UnmanagedType.BStr)] string Point, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Value, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Code);
        /// <summary>
        /// Msg goes in by value and a BSTR comes back, so the caller's string is never altered.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006f)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string Send_Log([In, MarshalAs(UnmanagedType.BStr)] string Msg);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030077)]
        short MaxEny();
        /// <summary>
        /// Ind is by value and Srv by ref, and the result is a BSTR. The index range for Ind is not
        /// checked on the managed side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030080)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EnergyData([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Value is an input-only string here, and Code is optional. Ind and Srv follow the usual
        /// in/out pattern.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030081)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string AuxEnergy([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Code);
        /// <summary>
        /// The short result comes back alongside a possibly rewritten Srv. VirtualAddress and
        /// VirtualCpu_Address below take a short CPU_Address and return an int instead.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030082)]
        short CPU_Address([In] short Address, [In, Out] ref short Srv);
        /// <summary>
        /// Num_card is by value. level, Data and Ora are required in/out BSTRs, while XData1 and
        /// XData2 may be omitted. The short result is separate from the written-back strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003008a)]
        short Local_card([In, MarshalAs(UnmanagedType.BStr)] string Num_card, [In, MarshalAs(UnmanagedType.BStr), Out] ref string level, [In, MarshalAs(UnmanagedType.BStr), Out] ref string Data, [In, MarshalAs(UnmanagedType.BStr), Out] ref string Ora, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string XData1, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string XData2);
        /// <summary>
        /// Set_Band further down has the same parameter shape: a by-value short, two in/out
        /// strings, ref Address, ref Svr and an optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003008b)]
        void Set_Fasce([In] short Num_Fascia, [In, MarshalAs(UnmanagedType.BStr), Out] ref string Inizio, [In, MarshalAs(UnmanagedType.BStr), Out] ref string Fine, [In, Out] ref short Address, [In, Out] ref short Svr, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Pwr);
        /// <summary>
        /// Code is a 32-bit int by value. Data is optional and may come back filled by the COM
        /// side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030093)]
        void Busy([In] int Code, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Data);
        /// <summary>
        /// NameFile is by value here, but by ref in VideoCapture and MyVideo, where the COM side
        /// can hand back a different name.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030094)]
        void FrameCapture([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [In, Out, Optional] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030095)]
        void VideoCapture([In] short TimeRecorder, [In, MarshalAs(UnmanagedType.BStr), Out] ref string NameFile, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// SetUpperLimit and SetLowerLimit have identical signatures, so only the method chosen
        /// decides which limit is meant. Srv can be omitted (0).
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030096)]
        void SetUpperLimit([In] short Value, [In, Out, Optional] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030097)]
        void SetLowerLimit([In] short Value, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// Destination is a 32-bit int, and NameFile is in/out as in VideoCapture.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030098)]
        void MyVideo([In] int Destination, [In, MarshalAs(UnmanagedType.BStr), Out] ref string NameFile, [In, Out, Optional] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003009e)]
        int VirtualAddress([In] short CPU_Address, [In, Out] ref short Srv);
        /// <summary>
        /// The result is a 32-bit float (VT_R4), so it carries only about 7 significant digits.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300a3)]
        float TaskTime([In] int Process, [In, Out] ref short Srv);
        /// <summary>
        /// The Command string goes in by value and a BSTR result comes back. SysCnfAux and
        /// SysCnfPlc later add an optional in/out Value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300a4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnf([In, MarshalAs(UnmanagedType.BStr)] string Command);
        /// <summary>
        /// MSV returns a BSTR for a by-value short Address. MEV below adds the optional Value and
        /// Code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300b1)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MSV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300b2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MEV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Value, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Code);
        /// <summary>
        /// Pwr is required and in/out here, so even a caller that ignores it must pass a string
        /// variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300ba)]
        void ResetInput([In] short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out] ref string Pwr);
        /// <summary>
        /// SetLedPRX has two leading values, ValueLed by value and ValueBuzzer by ref, before the
        /// common Ind, Srv and Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300c2)]
        void SetLedPRX([In] short ValueLed, [In, Out] ref short ValueBuzzer, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out] ref string Pwr);
        /// <summary>
        /// ResetOneInputIO further down extends this list with MasterIO, SlaveIO and IS_Slave
        /// before Ind.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300ca)]
        void ResetOneInput([In] short Num_Inp, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out] ref string Pwr);
        /// <summary>
        /// WriteDSPBuzzer and WriteDSPBackLight share this signature. Value is by value, TimeOFF is
        /// in/out, and Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d2)]
        void WriteDSPBuzzer([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d3)]
        void WriteDSPBackLight([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Pwr);
        /// <summary>
        /// Eight consecutive ref short parameters follow Msg. Swapping two of them still compiles
        /// and silently sends the wrong values, so named arguments are the safer call form.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d4)]
        void DSPWriteMsg([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out] ref short Num_Line, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Pwr);
        /// <summary>
        /// MsgL1 is by value, while MsgL2 and MsgL3 are in/out. The COM side can therefore rewrite
        /// the later lines but not the first.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d5)]
        void DSPWrite3Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, MarshalAs(UnmanagedType.BStr), Out] ref string MsgL2, [In, MarshalAs(UnmanagedType.BStr), Out] ref string MsgL3, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Pwr);
        /// <summary>
        /// DSPWrite4Msg is the DSPWrite3Msg layout with MsgL4 added, and it has the same risk of
        /// mixing up the run of shorts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d6)]
        void DSPWrite4Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, MarshalAs(UnmanagedType.BStr), Out] ref string MsgL2, [In, MarshalAs(UnmanagedType.BStr), Out] ref string MsgL3, [In, MarshalAs(UnmanagedType.BStr), Out] ref string MsgL4, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d7)]
        void ReadDisplay([In] short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300df)]
        void ResetButtonDSP([In] short Button, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Pwr);
        /// <summary>
        /// Value is optional and in/out, so the same call can both send a value and receive one.
        /// SysCnfPlc below has this exact signature.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300f0)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfAux([In, MarshalAs(UnmanagedType.BStr)] string Command, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300f1)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfPlc([In, MarshalAs(UnmanagedType.BStr)] string Command, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Value);
        /// <summary>
        /// The name is passed by value and nothing is returned, so only an exception signals
        /// failure.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300f2)]
        void ProcessName([In, MarshalAs(UnmanagedType.BStr)] string Name);
        /// <summary>
        /// WordOut is the first parameter and is in/out, so the string variable passed may hold
        /// different text after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300fa)]
        void SetAllOutput([In, MarshalAs(UnmanagedType.BStr), Out] ref string WordOut, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Pwr);
        /// <summary>
        /// Code is a by-value int. Value and Pwr are both optional in/out strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300fb)]
        void SubCode([In] int Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Value, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300fc)]
        void ReadLogCassaforte([In] short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Pwr);
        /// <summary>
        /// CardNum, Data1 and Data2 are ref ints, level and Timeframes are ref shorts, and three
        /// BSTRs sit between them. Data1 and Data2 may be omitted (0). The BSTR result is returned
        /// separately from all the written-back arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030112)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WriteCard([In] int CodeImp, [In, Out] ref int CardNum, [In, Out] ref short level, [In, MarshalAs(UnmanagedType.BStr), Out] ref string FlagControl, [In, MarshalAs(UnmanagedType.BStr), Out] ref string DateScad, [In, MarshalAs(UnmanagedType.BStr), Out] ref string HourScad, [In, Out] ref short Timeframes, [In, Out, Optional] ref int Data1, [In, Out, Optional] ref int Data2);
        /// <summary>
        /// The optional CodeB and LivB come after Pwr. Supplying them positionally therefore
        /// requires passing Pwr too, while named arguments avoid that.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003011b)]
        void WriteValidCode([In] int CodeA, [In, Out] ref short LivA, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Pwr, [In, Out, Optional] ref int CodeB, [In, Out, Optional] ref short LivB);
        /// <summary>
        /// value1 and value2 are required, while Code and value3 through Value8 are optional in/out
        /// strings. Named arguments let a caller request just the later values it needs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030126)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, MarshalAs(UnmanagedType.BStr), Out] ref string value1, [In, MarshalAs(UnmanagedType.BStr), Out] ref string value2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Code, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string value3, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Value4, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Value5, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Value6, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Value7, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Value8);
        /// <summary>
        /// Value is a 32-bit int passed by value, followed by the usual Ind, Srv and optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003012f)]
        void SetOutPrx([In] int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003013e)]
        bool WY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Value, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Code);
        /// <summary>
        /// The result is a byte, so it lies in 0..255. The input string is by value and is not
        /// written back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030147)]
        byte ByteDecode([In, MarshalAs(UnmanagedType.BStr)] string CodeByte);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030150)]
        void CommandScene([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030151)]
        void ReadDimmer([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// WriteDimmer takes Register by value and Value by ref, followed by the common Ind/Srv/Pwr
        /// tail.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030152)]
        void WriteDimmer([In] short Register, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Pwr);
        /// <summary>
        /// StartServer has no parameters and no result. StartWorkstation below is the same.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015b)]
        void StartServer();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015c)]
        void StartWorkstation();
        /// <summary>
        /// ISActive is an in/out bool, so the COM side can set it alongside the int result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015d)]
        int SerchApp([In, MarshalAs(UnmanagedType.BStr)] string myName, [In, Out] ref bool ISActive);
        /// <summary>
        /// lForm is marshaled as an IDispatch pointer and passed by ref, so the reference held by
        /// the caller may be replaced on return.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030177)]
        void LockMouse([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lForm);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030178)]
        void UnlockMouse();
        /// <summary>
        /// Value is optional and in/out. The bool result is separate from anything written into Srv
        /// or Value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030189)]
        bool Ext_Process_Flag([In] short Flag, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Value);
        /// <summary>
        /// WriteEnabledCnfDSP and WriteDSPSetting share the shape of a by-value string, then Ind,
        /// Srv and an optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030192)]
        void WriteEnabledCnfDSP([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030193)]
        void WriteDSPSetting([In, MarshalAs(UnmanagedType.BStr)] string Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Pwr);
        /// <summary>
        /// Id is an in/out short, and Value is an optional in/out string that can carry data back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003019c)]
        void MultimediaPlayer([In, MarshalAs(UnmanagedType.BStr)] string Cmd, [In, Out] ref short Id, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Value);
        /// <summary>
        /// key is by value, and four BSTRs follow by ref. Any of them may be rewritten in addition
        /// to the string result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003019e)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IntSyswin([In] short key, [In, MarshalAs(UnmanagedType.BStr), Out] ref string name1, [In, MarshalAs(UnmanagedType.BStr), Out] ref string name2, [In, MarshalAs(UnmanagedType.BStr), Out] ref string nameValue, [In, MarshalAs(UnmanagedType.BStr), Out] ref string Value);
        /// <summary>
        /// CounterIn1, CounterIn2 and CounterIn3 have identical signatures and differ only in
        /// DispId. ReadCounter takes the same arguments but returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301a8)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn1([In] short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301a9)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn2([In] short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301aa)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn3([In] short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301ab)]
        void ReadCounter([In] short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301ac)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ObjVersion();
        /// <summary>
        /// NumReg is an in/out short that sits between Address and Ind. Value carries an explicit
        /// default and Code is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301bb)]
        int DTHP([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short NumReg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, DefaultParameterValue(""), Optional] ref string Value, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Code);
        /// <summary>
        /// HP_ReadIO and WordDecode are the two members whose result is the Flag type rather than a
        /// primitive, string or VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301bc)]
        Flag HP_ReadIO([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Root, key, Section and nameValue are required in/out strings. Value may be omitted, in
        /// which case the compiler inserts "*".
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301c6)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string XML([In, MarshalAs(UnmanagedType.BStr)] string Registry, [In, MarshalAs(UnmanagedType.BStr), Out] ref string Root, [In, MarshalAs(UnmanagedType.BStr), Out] ref string key, [In, MarshalAs(UnmanagedType.BStr), Out] ref string Section, [In, MarshalAs(UnmanagedType.BStr), Out] ref string nameValue, [In, MarshalAs(UnmanagedType.BStr), Out, DefaultParameterValue("*"), Optional] ref string Value);
        /// <summary>
        /// Buffer is a by-value int, and the result is a 32-bit float like TaskTime's.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301d9)]
        float BufferCount([In] int Buffer, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// The C# default Pause = 10 emits Optional and DefaultParameterValue, so CallFilter()
        /// sends 10.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301db)]
        void CallFilter([In] int Pause = 10);
        /// <summary>
        /// Index is passed by value ahead of the usual Ind, Srv and optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301e6)]
        void ReadDaikinMode([In] short Index, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Pwr);
        /// <summary>
        /// The write counterpart below takes the same arguments plus a required Pwr. Value is
        /// in/out in both methods.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f1)]
        void HP_ReadConfiguration([In] int Command, [In, MarshalAs(UnmanagedType.BStr), Out] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f2)]
        void HP_WriteConfiguration([In] int Command, [In, MarshalAs(UnmanagedType.BStr), Out] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out] ref string Pwr);
        /// <summary>
        /// DayWeek is by value, and Master, Node, Ind and Srv are in/out shorts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f3)]
        void HP_ReadChrono([In] short DayWeek, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// HP_WriteChrono takes fourteen ref short parameters in a row before Pwr. Because all have
        /// the same type, positional mix-ups compile, and named arguments keep the hour slots
        /// correct.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f4)]
        void HP_WriteChrono([In] short Master, [In, Out] ref short Node, [In, Out] ref short Group, [In, Out] ref short Hour1, [In, Out] ref short Hour2, [In, Out] ref short Hour3, [In, Out] ref short Hour4, [In, Out] ref short Hour5, [In, Out] ref short Hour6, [In, Out] ref short Hour7, [In, Out] ref short Hour8, [In, Out] ref short DayWeek, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out] ref string Pwr);
        /// <summary>
        /// IS_Slave is an in/out bool placed between the IO shorts and Ind, and Pwr is required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f5)]
        void ResetOneInputIO([In] short Num_Inp, [In, Out] ref short MasterIO, [In, Out] ref short SlaveIO, [In, Out] ref bool IS_Slave, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out] ref string Pwr);
        /// <summary>
        /// Mode is a byte by value and Channel, Value and both delays are in/out shorts. Attended
        /// may be omitted, in which case it arrives as false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030200)]
        void DMX_SetValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Value, [In, Out] ref short Delay1, [In, Out] ref short Delay2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool Attended, [In, MarshalAs(UnmanagedType.BStr), Out, DefaultParameterValue(""), Optional] ref string Pwr);
        /// <summary>
        /// DMX_ReadValue and DMX_ReadDefaultValue share this signature, with no Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030201)]
        void DMX_ReadValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030202)]
        void DMX_ReadDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Value is a ref byte here (0..255), whereas DMX_SetValue takes a ref short, so the two
        /// calls need different variable types.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030203)]
        void DMX_WriteDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref byte Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, DefaultParameterValue(""), Optional] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030204)]
        void DMX_Reset([In] short Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, DefaultParameterValue(""), Optional] ref string Pwr);
        /// <summary>
        /// WriteValue and ReadValue have identical signatures, and here Ind is a 32-bit ref int
        /// rather than the usual short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003020f)]
        void WriteValue([In] int XC_Code, [In, MarshalAs(UnmanagedType.BStr), Out] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, DefaultParameterValue(""), Optional] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030210)]
        void ReadValue([In] int XC_Code, [In, MarshalAs(UnmanagedType.BStr), Out] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, MarshalAs(UnmanagedType.BStr), Out, DefaultParameterValue(""), Optional] ref string Pwr);
        /// <summary>
        /// WordValue is a 32-bit int passed by value, and the result is a Flag as in HP_ReadIO.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030211)]
        Flag WordDecode([In] int WordValue);
        /// <summary>
        /// When Master is omitted, the compiler sends 5 because of its DefaultParameterValue.
        /// Enabled_PhonePass below uses the same default and adds TimeFrame before VAddress.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021c)]
        void Enabled_Phone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, DefaultParameterValue((short) 5), Optional] ref short Master, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// MasterHP is a bool here and in ReadGsmLog, but a short with default 0 in CheckPhone,
        /// ReadPhone and DeleteAllPhone.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021d)]
        void DeleteGsmLog([In] int Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr, [In, Out, Optional] ref bool MasterHP);
        /// <summary>
        /// An omitted NumLog is sent as 0xffff, that is 65535, which fits because the parameter is
        /// an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021e)]
        void ReadGsmLog([In] int Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr, [In, Out, Optional] ref bool MasterHP, [In, Out, Optional, DefaultParameterValue(0xffff)] ref int NumLog);
        /// <summary>
        /// Ind is a ref int here, and an omitted MasterHP arrives as 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021f)]
        void CheckPhone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, DefaultParameterValue((short) 0), Optional] ref short MasterHP);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030220)]
        void ReadPhone([In] int Ind, [In, Out] ref short Srv, [In, Out, DefaultParameterValue((short) 0), Optional] ref short MasterHP);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030221)]
        void DeleteAllPhone([In] int Ind, [In, Out] ref short Srv, [In, Out, DefaultParameterValue((short) 0), Optional] ref short MasterHP);
        /// <summary>
        /// MyMonth is an optional ref byte (0..255 at most). MyYear and RootData are optional
        /// in/out strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030222)]
        void Log_Show([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [In, Out, Optional] ref byte MyMonth, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string MyYear, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string RootData);
        /// <summary>
        /// Send_SMS_HP is the Send_SMS layout with Ind inserted before Srv, and Pwr required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003022a)]
        void Send_SMS_HP([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, MarshalAs(UnmanagedType.BStr), Out] ref string Msg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Both conversions take and return a 32-bit int. IntegertoWord below has the same shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030235)]
        int WordToInteger([In] int Valore);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030236)]
        int IntegertoWord([In] int Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030241)]
        void Enabled_PhonePass([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref short TimeFrame, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, DefaultParameterValue((short) 5), Optional] ref short Master, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind is an int here, unlike Set_Band's short Address.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003024c)]
        void Read_Band([In] short NBand, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003024d)]
        void Set_Band([In] short NBand, [In, MarshalAs(UnmanagedType.BStr), Out] ref string StartHour, [In, MarshalAs(UnmanagedType.BStr), Out] ref string StopHour, [In, Out] ref short Address, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// DALI_OnOff_Ballast and DALI_OnOff_Group share this shape, with Ballast or Group in the
        /// third position.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030258)]
        void DALI_OnOff_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030259)]
        void DALI_OnOff_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// level and Fade are ref bytes, so each is limited to 0..255. DALI_Dimmer_Group below
        /// matches this shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025a)]
        void DALI_Dimmer_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025b)]
        void DALI_Dimmer_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// SceneL1 and SceneL2 are passed by ref as System.Array. The COM side may replace either
        /// array, and the signature does not fix the element type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025c)]
        void DALI_Go_To_Scene([In] short Master, [In, Out] ref Array SceneL1, [In, Out] ref Array SceneL2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025d)]
        void HP_ReadStatusDALI([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Every parameter, Master included, is in/out, and the result is a BSTR. Cmd is an int
        /// here but a short in SendFillPacked.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030270)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FillPacket([In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref bool PacWrite, [In, Out] ref int Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd);
        /// <summary>
        /// Value is a 32-bit ref int. The Read_Digital_AV counterpart omits Value and Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027b)]
        void Set_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027c)]
        void Read_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Command comes before Value, and both are in/out. Read_Analog_AV keeps Command but drops
        /// Value and Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027d)]
        void Set_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027e)]
        void Read_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027f)]
        void Set_Scenery_AV([In] short Master, [In, Out] ref short Scenery, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// IR_Command is a ref Array, as in DALI_Go_To_Scene, so the caller's array reference may
        /// be replaced on return.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030280)]
        void IR_Command_AV([In] short Master, [In, Out] ref Array IR_Command, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003028b)]
        void Reset_AV([In] short Master, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// CPU_Address is by value, while Master, Node and Srv can all come back changed along with
        /// the int result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003029b)]
        int VirtualCpu_Address([In] short CPU_Address, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Srv);
        /// <summary>
        /// Value is an optional by-value string, so only Code can carry text back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003029e)]
        bool StandbySvr([In, MarshalAs(UnmanagedType.BStr), DefaultParameterValue(""), Optional] string Value, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302a9)]
        void Status([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Bit is a ref byte and Value a ref bool, both in/out. The int result is separate from
        /// them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302b9)]
        int WriteBit([In] int Register, [In, Out] ref byte Bit, [In, Out] ref bool Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Cmd is a short here, and SendWrite is an in/out bool placed after subCmd. Pwr carries
        /// its own default when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302c7)]
        void SendFillPacked([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out] ref short Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In, Out] ref bool SendWrite, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("pippo")] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302d2)]
        void SendEnabled([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Attachment is optional and comes before the optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302e4)]
        void Service_Email([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, MarshalAs(UnmanagedType.BStr), Out] ref string Subject, [In, MarshalAs(UnmanagedType.BStr), Out] ref string Msg, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Attachment, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302ef)]
        void Read_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Unlike Set_Band, the start and stop times are split into separate hour and minute
        /// strings, all four in/out and required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302f0)]
        void Set_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, MarshalAs(UnmanagedType.BStr), Out] ref string StartHour, [In, MarshalAs(UnmanagedType.BStr), Out] ref string StartMinute, [In, MarshalAs(UnmanagedType.BStr), Out] ref string StopHour, [In, MarshalAs(UnmanagedType.BStr), Out] ref string StopMinute, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
    }
}
