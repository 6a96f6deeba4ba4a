/*
 * Declares the managed view of a COM interface so .NET code can call a component's members through
 * the runtime's COM interop layer. No member has a body: each is marked InternalCall, and the
 * runtime forwards every call to the COM object that was cast to this type. Arguments cross as COM
 * types: strings as BSTRs, object results as VARIANTs, System.Array arguments as SAFEARRAYs, and
 * bool as VARIANT_BOOL. Many parameters are [In][Out] by reference, so the component can overwrite
 * the caller's variable and the new value is copied back when the call returns. Many methods end
 * with short Ind and Srv arguments followed by a Pwr string, which is optional in some members and
 * required in others.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace Drive_Xcomm
{
    /// <summary>
    /// The Guid is the COM interface identifier. Casting a COM object to this interface asks the
    /// object for exactly this identifier, so a changed Guid makes the cast throw
    /// InvalidCastException. With no InterfaceType attribute, a ComImport interface is treated as
    /// dual and early-bound calls go through vtable slots in declaration order. Members must
    /// therefore stay in the component's order, because inserting, removing or reordering them
    /// sends calls to the wrong slot. DispId values only matter for late-bound IDispatch calls.
    /// </summary>
    [Guid("49E0029C-473E-4461-BEAA-817487CD4FEE")]
    [TypeLibType((short)16)]
    [ComImport]    public interface XComm___v45
    {
        /// <summary>
        /// As a COM property, the getter and setter share one DispId. The setter's [param: In]
        /// marks the assigned value as input only.
        /// </summary>
        [DispId(1745027072)]
        bool DisabledServer { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745027072)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1745027072)][param: In] set; }

        /// <summary>
        /// NCard goes in by value, while Activity, VAddress and Svr are by reference and may be
        /// rewritten. Pwr and Delay are optional and may be left out. On a ComImport interface, C#
        /// also lets callers drop the ref keyword on any ref argument. The compiler then passes a
        /// hidden temporary, so any value the component writes back is lost to the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809350)]
        void Enabled_Card([In] int NCard, [In][Out] ref short Activity, [In][Out] ref int VAddress, [In][Out] ref short Svr, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Pwr, [In][Out][Optional] ref short Delay);
        /// <summary>
        /// VAddress is an int passed by value, so it cannot be changed by the call. Pwr is the only
        /// optional argument.
        /// </summary>
        [DispId(1610809351)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadCard([In] int VAddress, [In][Out] ref short Svr, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Pwr);
        /// <summary>
        /// The bool result travels as a VARIANT_BOOL and is turned into a managed bool on return.
        /// </summary>
        [DispId(1610809352)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ConnectSRV();
        /// <summary>
        /// Takes no arguments and has the same shape as ConnectSRV, so only its DispId and vtable
        /// position tell them apart.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809353)]
        bool ConnectWS();
        /// <summary>
        /// PhoneNumber is by value and cannot come back changed, while Msg, Srv and Pwr are by
        /// reference and all required. A caller must supply four arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809359)]
        void Send_SMS([In][MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Same argument layout as Send_SMS and Send_Fax: one by-value BSTR, then message, Srv and
        /// Pwr by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809360)]
        void Send_E_Mail([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(1610809361)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Send_Fax([In][MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// The result is marshaled as a VARIANT, so the caller gets whatever boxed value the
        /// component stores in it and must test or convert its type before use. Voice is optional.
        /// </summary>
        [DispId(1610809367)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object LocalVoice([In][MarshalAs(UnmanagedType.BStr)] string Msg, [In][Out][Optional] ref short Voice);
        /// <summary>
        /// Identical signature to LocalVoice, so swapping the two declarations would silently
        /// exchange which COM slot each name reaches.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809368)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object VoiceOnTheNet([In][MarshalAs(UnmanagedType.BStr)] string Msg, [In][Out][Optional] ref short Voice);
        /// <summary>
        /// Port is an int by reference and Srv, the last argument, is optional. Like LocalVoice,
        /// the result arrives as a VARIANT boxed into object.
        /// </summary>
        [DispId(1610809375)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object WriteSocket([In][MarshalAs(UnmanagedType.BStr)] string IP, [In][Out] ref int Port, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out][Optional] ref short Srv);
        /// <summary>
        /// Both the argument and the result are BSTRs. The returned string is a new managed string
        /// built from the component's BSTR.
        /// </summary>
        [DispId(1610809382)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SendPassword([In][MarshalAs(UnmanagedType.BStr)] string Pass);
        /// <summary>
        /// VAddress is a short here, unlike the int VAddress of ReadCard, ReadLogCard and
        /// DeleteAllMemoryAux. A larger int needs a cast that wraps: (short)40000 becomes -25536.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809389)]
        void ReadNumTransAux([In] short VAddress, [In][Out] ref short Srv);
        /// <summary>
        /// Srv is an int here and in DeleteAllMemoryAux, while most other members take a short Srv.
        /// A ref argument must be a variable of exactly the declared type, so callers need a
        /// separate int variable for these two.
        /// </summary>
        [DispId(1610809390)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadLogCard([In] int VAddress, [In][Out] ref int Srv);
        /// <summary>
        /// Pwr is required here, unlike the optional Pwr of ReadCard.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809391)]
        void DeleteAllMemoryAux([In] int VAddress, [In][Out] ref int Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Takes no arguments and returns a 16-bit signed value directly, as MaxPlc and MaxEny do.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809399)]
        short MaxSrv();
        [DispId(1610809400)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short MaxPlc();
        /// <summary>
        /// Ind goes in by value and cannot come back changed; only Srv is by reference. The int
        /// result is returned directly.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809401)]
        int PlcType([In] short Ind, [In][Out] ref short Srv);
        /// <summary>
        /// Address is the only by-value argument. ShortDt, Value and Code are optional, so a caller
        /// can stop after Srv. LDT has the same parameter list and result type.
        /// </summary>
        [DispId(1610809402)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int DT([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional] ref bool ShortDt, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Value, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Code);
        /// <summary>
        /// Address here is a short by value, unlike the string Address of the surrounding members.
        /// Value and Code are optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809403)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK0([In] short Address, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Value, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Code);
        /// <summary>
        /// PLC_IN, PLC_OUT and MX share one signature: a by-value string Address, ref Ind and ref
        /// Srv, and a bool result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809406)]
        bool PLC_IN([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv);
        [DispId(1610809407)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool PLC_OUT([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv);
        /// <summary>
        /// A string Address, ref Ind and ref Srv, then optional Value and Code: this argument
        /// pattern recurs in SV, MY, WL and WY. Only the result type differs, bool here and int for
        /// SV.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809410)]
        bool WR([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Value, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Code);
        [DispId(1610809411)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int SV([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Value, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Code);
        /// <summary>
        /// Same first three arguments as SV, but without the optional Value and Code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809412)]
        int EV([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv);
        /// <summary>
        /// Unlike WK0, there is no Srv argument; Address is followed directly by the optional Value
        /// and Code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809413)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK1([In] short Address, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Value, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809414)]
        bool MX([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv);
        [DispId(1610809415)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool MY([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Value, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Code);
        /// <summary>
        /// Address is a short by value here. OH takes the same first three arguments plus optional
        /// Value and Code.
        /// </summary>
        [DispId(1610809416)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool IH([In] short Address, [In][Out] ref short Ind, [In][Out] ref short Srv);
        [DispId(1610809417)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool OH([In] short Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Value, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Code);
        [DispId(1610809420)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool WL([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Value, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Code);
        /// <summary>
        /// Same argument list as DT, including the optional bool ShortDt. A caller passing it by
        /// ref needs a bool variable.
        /// </summary>
        [DispId(1610809421)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int LDT([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional] ref bool ShortDt, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Value, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Code);
        /// <summary>
        /// Ind goes in by value, followed by ref Srv. K1 has the same signature minus Srv.
        /// </summary>
        [DispId(1610809422)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool K0([In] short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Value, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Code);
        [DispId(1610809423)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool K1([In] short Ind, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Value, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Code);
        /// <summary>
        /// Point is by value, and Value and Code are optional ref strings. The result comes back as
        /// a BSTR converted to a managed string.
        /// </summary>
        [DispId(1610809439)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DataPoint([In][MarshalAs(UnmanagedType.BStr)] string Point, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Value, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Code);
        /// <summary>
        /// A single by-value string in and a string result out, with no ref arguments, so nothing
        /// the caller passes can be altered.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809455)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string Send_Log([In][MarshalAs(UnmanagedType.BStr)] string Msg);
        [DispId(1610809463)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short MaxEny();
        /// <summary>
        /// Ind is by value and Srv by reference. The result is a BSTR.
        /// </summary>
        [DispId(1610809472)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EnergyData([In] short Ind, [In][Out] ref short Srv);
        /// <summary>
        /// Value is the leading by-value string and Ind and Srv follow by reference. Code is
        /// optional and comes last.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809473)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string AuxEnergy([In][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Code);
        /// <summary>
        /// Takes a short and returns a short. VirtualAddress has the same inputs but an int result,
        /// and VirtualCpu_Address adds ref Master and Node.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809474)]
        short CPU_Address([In] short Address, [In][Out] ref short Srv);
        /// <summary>
        /// Num_card is by value. level, Data and Ora are required ref strings, while XData1 and
        /// XData2 are optional. The short result is returned directly.
        /// </summary>
        [DispId(1610809482)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short Local_card([In][MarshalAs(UnmanagedType.BStr)] string Num_card, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string level, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Data, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Ora, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string XData1, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string XData2);
        /// <summary>
        /// Same argument types and order as Set_Band: a by-value short, two ref strings, ref
        /// Address, ref Svr and an optional Pwr.
        /// </summary>
        [DispId(1610809483)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Fasce([In] short Num_Fascia, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Fine, [In][Out] ref short Address, [In][Out] ref short Svr, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Code is an int by value, followed by ref Srv and an optional Data string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809491)]
        void Busy([In] int Code, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Data);
        /// <summary>
        /// NameFile is by value here but by reference in VideoCapture and MyVideo, so only those
        /// two can hand back a different file name string.
        /// </summary>
        [DispId(1610809492)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FrameCapture([In][MarshalAs(UnmanagedType.BStr)] string NameFile, [In][Out][Optional] ref short Srv);
        [DispId(1610809493)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void VideoCapture([In] short TimeRecorder, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In][Out][Optional] ref short Srv);
        /// <summary>
        /// Value is a short by value, limiting it to -32768..32767, and Srv is optional.
        /// SetLowerLimit has the same signature.
        /// </summary>
        [DispId(1610809494)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetUpperLimit([In] short Value, [In][Out][Optional] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809495)]
        void SetLowerLimit([In] short Value, [In][Out][Optional] ref short Srv);
        /// <summary>
        /// Destination is an int by value, NameFile a required ref string and Srv optional.
        /// </summary>
        [DispId(1610809496)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void MyVideo([In] int Destination, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In][Out][Optional] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809502)]
        int VirtualAddress([In] short CPU_Address, [In][Out] ref short Srv);
        /// <summary>
        /// The float result is single precision, carrying about seven significant decimal digits.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809507)]
        float TaskTime([In] int Process, [In][Out] ref short Srv);
        /// <summary>
        /// Takes one command string and returns a string. SysCnfAux and SysCnfPlc add an optional
        /// ref Value after the command.
        /// </summary>
        [DispId(1610809508)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnf([In][MarshalAs(UnmanagedType.BStr)] string Command);
        /// <summary>
        /// Address is a short by value and the result is a BSTR. MEV adds optional Value and Code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809521)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MSV([In] short Address, [In][Out] ref short Ind, [In][Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809522)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MEV([In] short Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Value, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Code);
        /// <summary>
        /// Pwr is required here, as in ResetOneInput and SetLedPRX, so a caller cannot omit it as
        /// it can where Pwr is marked Optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809530)]
        void ResetInput([In] short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// ValueLed is by value, and ValueBuzzer, Ind and Srv are by reference.
        /// </summary>
        [DispId(1610809538)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetLedPRX([In] short ValueLed, [In][Out] ref short ValueBuzzer, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809546)]
        void ResetOneInput([In] short Num_Inp, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// WriteDSPBuzzer and WriteDSPBackLight have identical signatures, with Value by value, ref
        /// TimeOFF, Ind and Srv, and an optional Pwr.
        /// </summary>
        [DispId(1610809554)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPBuzzer([In][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out] ref short TimeOFF, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(1610809555)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPBackLight([In][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out] ref short TimeOFF, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Every argument after Msg is by reference. A caller using ref must declare a short
        /// variable for each of the eight shorts, or drop ref and let the compiler create
        /// temporaries whose outputs are discarded.
        /// </summary>
        [DispId(1610809556)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DSPWriteMsg([In][MarshalAs(UnmanagedType.BStr)] string Msg, [In][Out] ref short Num_Line, [In][Out] ref short LineMode, [In][Out] ref short BuzzMode, [In][Out] ref short BuzzTime, [In][Out] ref short LedMode, [In][Out] ref short LedTime, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Only the first line's text is by value; MsgL2 and MsgL3 are ref strings. DSPWrite4Msg
        /// adds MsgL4 in the same way.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809557)]
        void DSPWrite3Msg([In][MarshalAs(UnmanagedType.BStr)] string MsgL1, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In][Out] ref short LineMode, [In][Out] ref short BuzzMode, [In][Out] ref short BuzzTime, [In][Out] ref short LedMode, [In][Out] ref short LedTime, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(1610809558)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DSPWrite4Msg([In][MarshalAs(UnmanagedType.BStr)] string MsgL1, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In][Out] ref short LineMode, [In][Out] ref short BuzzMode, [In][Out] ref short BuzzTime, [In][Out] ref short LedMode, [In][Out] ref short LedTime, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind is by value, Srv by reference and Pwr optional.
        /// </summary>
        [DispId(1610809559)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDisplay([In] short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Button is a short by value; Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809567)]
        void ResetButtonDSP([In] short Button, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(1610809584)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfAux([In][MarshalAs(UnmanagedType.BStr)] string Command, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809585)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfPlc([In][MarshalAs(UnmanagedType.BStr)] string Command, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// Void, with a single by-value string, so the call returns nothing and changes nothing the
        /// caller holds.
        /// </summary>
        [DispId(1610809586)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ProcessName([In][MarshalAs(UnmanagedType.BStr)] string Name);
        /// <summary>
        /// WordOut, the first argument, is itself by reference, so the component may replace the
        /// caller's string.
        /// </summary>
        [DispId(1610809594)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetAllOutput([In][Out][MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Code is an int by value. Value and Pwr are both optional and come last in that order.
        /// </summary>
        [DispId(1610809595)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SubCode([In] int Code, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(1610809596)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadLogCassaforte([In] short Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// CodeImp is the only by-value argument. Data1 and Data2 are optional ints after seven
        /// required ones, and the result is a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809618)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WriteCard([In] int CodeImp, [In][Out] ref int CardNum, [In][Out] ref short level, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In][Out] ref short Timeframes, [In][Out][Optional] ref int Data1, [In][Out][Optional] ref int Data2);
        /// <summary>
        /// CodeB and LivB are optional and follow Pwr, so a caller naming CodeB positionally must
        /// also pass Pwr.
        /// </summary>
        [DispId(1610809627)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteValidCode([In] int CodeA, [In][Out] ref short LivA, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In][Out][Optional] ref int CodeB, [In][Out][Optional] ref short LivB);
        /// <summary>
        /// Named arguments in C# are case-sensitive, and these names mix value1, value2 and value3
        /// with Value4 through Value8. Callers must match each spelling exactly. Code and value3
        /// through Value8 are optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809638)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MDT([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string value1, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string value2, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string value3, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value4, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value5, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value6, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value7, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value8);
        /// <summary>
        /// Value is an int by value, followed by ref Ind, ref Srv and an optional Pwr.
        /// </summary>
        [DispId(1610809647)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetOutPrx([In] int Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(1610809662)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool WY([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Takes a string and returns a byte, so the result is always within 0..255.
        /// </summary>
        [DispId(1610809671)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        byte ByteDecode([In][MarshalAs(UnmanagedType.BStr)] string CodeByte);
        /// <summary>
        /// Value is a by-value string, and Ind and Srv are by reference.
        /// </summary>
        [DispId(1610809680)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CommandScene([In][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(1610809681)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDimmer([In] short Ind, [In][Out] ref short Srv);
        /// <summary>
        /// Register is by value while Value is by reference, so the caller's Value variable may be
        /// changed by the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809682)]
        void WriteDimmer([In] short Register, [In][Out] ref short Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// No member is marked PreserveSig, so the runtime raises a failing HRESULT as an
        /// exception, typically COMException. Void members such as this one report failure only
        /// that way.
        /// </summary>
        [DispId(1610809691)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void StartServer();
        [DispId(1610809692)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void StartWorkstation();
        /// <summary>
        /// ISActive is a ref bool that the component may set. The int result is returned
        /// separately.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809693)]
        int SerchApp([In][MarshalAs(UnmanagedType.BStr)] string myName, [In][Out] ref bool ISActive);
        /// <summary>
        /// lForm is marshaled as an IDispatch pointer, so the object passed must be exposable to
        /// COM through IDispatch. Being by reference, the component may also replace it.
        /// </summary>
        [DispId(1610809719)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void LockMouse([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object lForm);
        [DispId(1610809720)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void UnlockMouse();
        /// <summary>
        /// Flag is a short by value, Srv by reference and Value optional.
        /// </summary>
        [DispId(1610809737)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool Ext_Process_Flag([In] short Flag, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809746)]
        void WriteEnabledCnfDSP([In][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809747)]
        void WriteDSPSetting([In][MarshalAs(UnmanagedType.BStr)] string Code, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Cmd is by value, Id and Srv by reference, and Value optional.
        /// </summary>
        [DispId(1610809756)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void MultimediaPlayer([In][MarshalAs(UnmanagedType.BStr)] string Cmd, [In][Out] ref short Id, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// key is by value; all four strings after it are required ref arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809758)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IntSyswin([In] short key, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string name1, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string name2, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// CounterIn1, CounterIn2 and CounterIn3 share this signature and differ only in DispId and
        /// slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809768)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn1([In] short Ind, [In][Out] ref short Srv);
        [DispId(1610809769)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn2([In] short Ind, [In][Out] ref short Srv);
        [DispId(1610809770)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn3([In] short Ind, [In][Out] ref short Srv);
        [DispId(1610809771)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadCounter([In] short Ind, [In][Out] ref short Srv);
        /// <summary>
        /// Takes no arguments and returns a string.
        /// </summary>
        [DispId(1610809772)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ObjVersion();
        /// <summary>
        /// Value is optional with a DefaultParameterValue, which C# supplies when the argument is
        /// left out. Code is optional with no default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809787)]
        int DTHP([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short NumReg, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][DefaultParameterValue("")][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Code);
        /// <summary>
        /// Returns a Flag, the same result type as WordDecode.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809788)]
        Flag HP_ReadIO([In] short Address, [In][Out] ref short Ind, [In][Out] ref short Srv);
        /// <summary>
        /// When Value is omitted, C# passes "*", the declared DefaultParameterValue. The other five
        /// strings are required.
        /// </summary>
        [DispId(1610809798)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string XML([In][MarshalAs(UnmanagedType.BStr)] string Registry, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Root, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string key, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Section, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In][Out][DefaultParameterValue("*")][MarshalAs(UnmanagedType.BStr)][Optional] ref string Value);
        /// <summary>
        /// Buffer is an int by value and the result a single-precision float.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809817)]
        float BufferCount([In] int Buffer, [In][Out] ref short Ind, [In][Out] ref short Srv);
        /// <summary>
        /// Pause uses an ordinary C# default, so calling CallFilter() passes 10.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809819)]
        void CallFilter([In] int Pause = 10);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809830)]
        void ReadDaikinMode([In] short Index, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Command is an int by value and Value a ref string. The write counterpart below adds a
        /// required Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809841)]
        void HP_ReadConfiguration([In] int Command, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out] ref short Ind, [In][Out] ref short Srv);
        [DispId(1610809842)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_WriteConfiguration([In] int Command, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809843)]
        void HP_ReadChrono([In] short DayWeek, [In][Out] ref short Master, [In][Out] ref short Node, [In][Out] ref short Ind, [In][Out] ref short Srv);
        /// <summary>
        /// Fifteen arguments, all but Master by reference, with Pwr required last. HP_ReadChrono
        /// takes DayWeek by value instead.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809844)]
        void HP_WriteChrono([In] short Master, [In][Out] ref short Node, [In][Out] ref short Group, [In][Out] ref short Hour1, [In][Out] ref short Hour2, [In][Out] ref short Hour3, [In][Out] ref short Hour4, [In][Out] ref short Hour5, [In][Out] ref short Hour6, [In][Out] ref short Hour7, [In][Out] ref short Hour8, [In][Out] ref short DayWeek, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// IS_Slave is a required ref bool between the two shorts and Ind.
        /// </summary>
        [DispId(1610809845)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetOneInputIO([In] short Num_Inp, [In][Out] ref short MasterIO, [In][Out] ref short SlaveIO, [In][Out] ref bool IS_Slave, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Mode is a byte by value. Attended is optional, and Pwr is optional with a
        /// DefaultParameterValue.
        /// </summary>
        [DispId(1610809856)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_SetValue([In] byte Mode, [In][Out] ref short Channel, [In][Out] ref short Value, [In][Out] ref short Delay1, [In][Out] ref short Delay2, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional] ref bool Attended, [In][Out][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)][Optional] ref string Pwr);
        [DispId(1610809857)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_ReadValue([In] byte Mode, [In][Out] ref short Channel, [In][Out] ref short Ind, [In][Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809858)]
        void DMX_ReadDefaultValue([In] byte Mode, [In][Out] ref short Channel, [In][Out] ref short Ind, [In][Out] ref short Srv);
        /// <summary>
        /// Value is a ref byte here, limited to 0..255, whereas DMX_SetValue takes a short Value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809859)]
        void DMX_WriteDefaultValue([In] byte Mode, [In][Out] ref short Channel, [In][Out] ref byte Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][DefaultParameterValue("")][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(1610809860)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_Reset([In] short Ind, [In][Out] ref short Srv, [In][Out][DefaultParameterValue("")][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// WriteValue and ReadValue have identical signatures. Ind is an int here, not the short
        /// used by most members.
        /// </summary>
        [DispId(1610809871)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteValue([In] int XC_Code, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Data, [In][Out] ref int Ind, [In][Out] ref short Srv, [In][Out][DefaultParameterValue("")][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(1610809872)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadValue([In] int XC_Code, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Data, [In][Out] ref int Ind, [In][Out] ref short Srv, [In][Out][DefaultParameterValue("")][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(1610809873)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        Flag WordDecode([In] int WordValue);
        /// <summary>
        /// When Master is omitted, C# passes 5, its DefaultParameterValue. Pwr after it is optional
        /// without a default.
        /// </summary>
        [DispId(1610809884)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_Phone([In][MarshalAs(UnmanagedType.BStr)] string NPhone, [In][Out] ref short Activity, [In][Out] ref int VAddress, [In][Out] ref short Svr, [In][Out][DefaultParameterValue((short) 5)][Optional] ref short Master, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// MasterHP is an optional bool here and in ReadGsmLog, but an optional short defaulting to
        /// 0 in CheckPhone, ReadPhone and DeleteAllPhone. Callers must pass the matching type.
        /// </summary>
        [DispId(1610809885)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteGsmLog([In] int Ind, [In][Out] ref short Srv, [In][Out][DefaultParameterValue("")][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In][Out][Optional] ref bool MasterHP);
        /// <summary>
        /// When NumLog is omitted, C# passes 65535, which fits in its int type.
        /// </summary>
        [DispId(1610809886)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadGsmLog([In] int Ind, [In][Out] ref short Srv, [In][Out][DefaultParameterValue("")][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In][Out][Optional] ref bool MasterHP, [In][Out][DefaultParameterValue(65535)][Optional] ref int NumLog);
        [DispId(1610809887)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CheckPhone([In][MarshalAs(UnmanagedType.BStr)] string NPhone, [In][Out] ref int Ind, [In][Out] ref short Srv, [In][Out][DefaultParameterValue((short) 0)][Optional] ref short MasterHP);
        [DispId(1610809888)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadPhone([In] int Ind, [In][Out] ref short Srv, [In][Out][DefaultParameterValue((short) 0)][Optional] ref short MasterHP);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809889)]
        void DeleteAllPhone([In] int Ind, [In][Out] ref short Srv, [In][Out][DefaultParameterValue((short) 0)][Optional] ref short MasterHP);
        /// <summary>
        /// MyMonth is an optional ref byte and MyYear an optional string, so a numeric year has to
        /// be turned into text first.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809890)]
        void Log_Show([In][MarshalAs(UnmanagedType.BStr)] string NameFile, [In][Out][Optional] ref byte MyMonth, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string MyYear, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string RootData);
        /// <summary>
        /// Adds Ind to the Send_SMS argument shape; Pwr stays required.
        /// </summary>
        [DispId(1610809898)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Send_SMS_HP([In][MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Both WordToInteger and IntegertoWord take an int and return an int.
        /// </summary>
        [DispId(1610809909)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int WordToInteger([In] int Valore);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809910)]
        int IntegertoWord([In] int Value);
        /// <summary>
        /// Same as Enabled_Phone with TimeFrame inserted after Activity. Master again defaults to
        /// 5.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809921)]
        void Enabled_PhonePass([In][MarshalAs(UnmanagedType.BStr)] string NPhone, [In][Out] ref short Activity, [In][Out] ref short TimeFrame, [In][Out] ref int VAddress, [In][Out] ref short Svr, [In][Out][DefaultParameterValue((short) 5)][Optional] ref short Master, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind is a ref int here, so a short variable cannot be passed by reference.
        /// </summary>
        [DispId(1610809932)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Band([In] short NBand, [In][Out] ref int Ind, [In][Out] ref short Srv, [In][Out][DefaultParameterValue("")][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(1610809933)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Band([In] short NBand, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In][Out] ref short Address, [In][Out] ref short Svr, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// DALI_OnOff_Ballast and DALI_OnOff_Group take a short Value, while the two dimmer methods
        /// take byte level and Fade limited to 0..255.
        /// </summary>
        [DispId(1610809944)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_OnOff_Ballast([In] short Master, [In][Out] ref short Line, [In][Out] ref short Ballast, [In][Out] ref short Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][DefaultParameterValue("")][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(1610809945)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_OnOff_Group([In] short Master, [In][Out] ref short Line, [In][Out] ref short Group, [In][Out] ref short Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][DefaultParameterValue("")][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(1610809946)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Ballast([In] short Master, [In][Out] ref short Line, [In][Out] ref short Ballast, [In][Out] ref byte level, [In][Out] ref byte Fade, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][DefaultParameterValue("")][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(1610809947)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Group([In] short Master, [In][Out] ref short Line, [In][Out] ref short Group, [In][Out] ref byte level, [In][Out] ref byte Fade, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][DefaultParameterValue("")][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// SceneL1 and SceneL2 are System.Array arguments marshaled as SAFEARRAYs. Passing by
        /// reference lets the component return different arrays.
        /// </summary>
        [DispId(1610809948)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Go_To_Scene([In] short Master, [In][Out] ref Array SceneL1, [In][Out] ref Array SceneL2, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][DefaultParameterValue("")][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809949)]
        void HP_ReadStatusDALI([In] short Ind, [In][Out] ref short Srv);
        /// <summary>
        /// All five arguments are by reference, and none is by value. Cmd is an int here but a
        /// short in SendFillPacked.
        /// </summary>
        [DispId(1610809968)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FillPacket([In][Out] ref short Master, [In][Out] ref short Node, [In][Out] ref bool PacWrite, [In][Out] ref int Cmd, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string subCmd);
        /// <summary>
        /// Set_Digital_AV takes an int Value by reference. Read_Digital_AV has the same leading
        /// arguments but no Value or Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809979)]
        void Set_Digital_AV([In] short Master, [In][Out] ref short Zone, [In][Out] ref int Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][DefaultParameterValue("")][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(1610809980)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Digital_AV([In] short Master, [In][Out] ref short Zone, [In][Out] ref short Ind, [In][Out] ref short Srv);
        /// <summary>
        /// Command sits between Zone and Value; Read_Analog_AV keeps Command and drops Value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809981)]
        void Set_Analog_AV([In] short Master, [In][Out] ref short Zone, [In][Out] ref short Command, [In][Out] ref int Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][DefaultParameterValue("")][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(1610809982)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Analog_AV([In] short Master, [In][Out] ref short Zone, [In][Out] ref short Command, [In][Out] ref short Ind, [In][Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809983)]
        void Set_Scenery_AV([In] short Master, [In][Out] ref short Scenery, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][DefaultParameterValue("")][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// IR_Command is marshaled as a SAFEARRAY by reference, like the scene arrays of
        /// DALI_Go_To_Scene.
        /// </summary>
        [DispId(1610809984)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void IR_Command_AV([In] short Master, [In][Out] ref Array IR_Command, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][DefaultParameterValue("")][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809995)]
        void Reset_AV([In] short Master, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][DefaultParameterValue("")][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Master and Node are by reference, and the int result is returned directly.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810011)]
        int VirtualCpu_Address([In] short CPU_Address, [In][Out] ref short Master, [In][Out] ref short Node, [In][Out] ref short Srv);
        /// <summary>
        /// Value is optional and, unlike nearly all other optional parameters here, passed by
        /// value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810014)]
        bool StandbySvr([In][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810025)]
        void Status([In] short Ind, [In][Out] ref short Srv);
        /// <summary>
        /// Bit is a ref byte and Value a ref bool. Both need variables of exactly those types when
        /// passed by ref.
        /// </summary>
        [DispId(1610810041)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int WriteBit([In] int Register, [In][Out] ref byte Bit, [In][Out] ref bool Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Pwr has its own default literal, different from the empty default the neighbouring
        /// members use. Cmd is a short here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810055)]
        void SendFillPacked([In] short Master, [In][Out] ref short Node, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out] ref short Cmd, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In][Out] ref bool SendWrite, [In][Out][DefaultParameterValue("pippo")][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(1610810066)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SendEnabled([In] short Master, [In][Out] ref short Node, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][DefaultParameterValue("")][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Attachment defaults to an empty string when omitted. Pwr follows it and has no default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810084)]
        void Service_Email([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Subject, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out] ref short Srv, [In][Out][DefaultParameterValue("")][Optional][MarshalAs(UnmanagedType.BStr)] ref string Attachment, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(1610810095)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_BandPhonePass([In] short Master, [In][Out] ref short NBand, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][DefaultParameterValue("")][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Start and stop hours and minutes are four separate required ref strings between NBand
        /// and Ind.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810096)]
        void Set_BandPhonePass([In] short Master, [In][Out] ref short NBand, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][DefaultParameterValue("")][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
    }
}
