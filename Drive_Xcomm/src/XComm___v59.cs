/*
 * Declares, for managed callers, a COM dual interface identified by a fixed IID, so that a runtime
 * callable wrapper cast to it forwards each call to the native object. No member has a managed
 * body: the runtime's COM interop layer converts the arguments, makes the call and copies results
 * back. Early-bound calls go through vtable slots taken from the order of declaration, while the
 * DispId on each member serves callers that bind late through IDispatch. Most methods take one
 * input by value and pass the rest by ref, so the native side can both read and overwrite them;
 * the strings declared here cross as BSTRs.
 */
namespace Drive_Xcomm {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport together with Guid makes this a declaration of an existing COM interface: casting
    /// a COM object to it issues QueryInterface for this IID, and the cast fails with
    /// InvalidCastException if the object does not answer it. With no InterfaceType attribute the
    /// interface is treated as dual, so the declared order must match the native vtable exactly;
    /// moving, adding or removing a member shifts every later call onto a different native
    /// function. TypeLibType records flags from the type library and does not change how calls are
    /// made.
    /// </summary>
    [ComImport()]
    [GuidAttribute("4BE0A9F2-269E-4817-A3D4-DA93168F328F")]
    [TypeLibTypeAttribute(16)]
    public interface XComm___v59 {

        /// <summary>
        /// The getter and setter share one DispId; an IDispatch caller tells them apart by the
        /// property-get or property-put flag, while early-bound callers reach them as the first two
        /// vtable slots, getter before setter.
        /// </summary>
        [DispIdAttribute(1745027072)]
        bool DisabledServer {
            // Each read makes a call on the native object; the wrapper keeps no managed copy of
            // the value between reads.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027072)]
            get;
            // The assigned value travels in only; [param: In] matches the default for a by-value
            // argument, so the native side cannot hand back a changed value through it.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1745027072)]
            [param: InAttribute()]
            set;
        }

        /// <summary>
        /// NCard goes in by value; the other five arguments are copied in before the call and
        /// copied back afterwards, so the caller's variables hold whatever the native code left in
        /// them. Pwr and Delay carry Optional, so C# callers may leave them out; anything written
        /// back to an omitted argument lands in a compiler temporary and is discarded.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809350)]
        void Enabled_Card(
            [InAttribute()] int NCard, 
            [InAttribute()] [OutAttribute()] ref short Activity, 
            [InAttribute()] [OutAttribute()] ref int VAddress, 
            [InAttribute()] [OutAttribute()] ref short Svr, 
            [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr, 
            [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref short Delay);
        
        /// <summary>
        /// VAddress is an int here while ReadNumTransAux takes a short under the same name, so a
        /// value above 32767 fits this call but not that one. Svr is copied both ways and Pwr may
        /// be omitted.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809351)]
        void ReadCard(
            [InAttribute()] int VAddress, 
            [InAttribute()] [OutAttribute()] ref short Svr, 
            [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes no arguments and reports through its bool result; a failing HRESULT from the
        /// native side is not turned into false but raised as an exception, usually COMException.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809352)]
        bool ConnectSRV();
        
        /// <summary>
        /// Same shape as ConnectSRV: no inputs, a bool result, and native failures raised as
        /// exceptions rather than returned.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809353)]
        bool ConnectWS();
        
        /// <summary>
        /// PhoneNumber is passed by value, so any change the native side makes to it is not seen;
        /// Msg, Srv and Pwr are ref and may come back altered. None of the four is optional, so a
        /// Pwr argument must be supplied on every call.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809359)]
        void Send_SMS(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string PhoneNumber, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string Msg, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string Pwr);
        
        /// <summary>
        /// Same parameter layout as Send_SMS with Address in place of PhoneNumber. Msg is ref, so a
        /// caller reusing one Msg variable for several sends should reload it between calls, since
        /// the native side may have rewritten it.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809360)]
        void Send_E_Mail(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Address, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string Msg, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string Pwr);
        
        /// <summary>
        /// Mirrors Send_SMS and Send_E_Mail: one in-only BSTR, then Msg, Srv and Pwr copied both
        /// ways. The three signatures differ only in parameter names, DispId and vtable position.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809361)]
        void Send_Fax(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string FaxNumber, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string Msg, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string Pwr);
        
        /// <summary>
        /// The result is marshalled as a VARIANT, so the object handed back may be a boxed number,
        /// a string, null or another variant-mapped type depending on what the native side stores;
        /// callers must test its type before casting. Voice may be omitted.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAsAttribute(UnmanagedType.Struct)]
        [DispIdAttribute(1610809367)]
        object LocalVoice(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Msg, 
            [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref short Voice);
        
        /// <summary>
        /// Same signature as LocalVoice: Msg in only, an optional ref Voice, and a VARIANT result
        /// converted to object.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAsAttribute(UnmanagedType.Struct)]
        [DispIdAttribute(1610809368)]
        object VoiceOnTheNet(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Msg, 
            [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref short Voice);
        
        /// <summary>
        /// IP goes in by value; Port, Msg and the optional Srv are ref. Port is an int rather than
        /// a short, so values above 32767 pass unchanged. The result comes back as a VARIANT
        /// converted to object.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAsAttribute(UnmanagedType.Struct)]
        [DispIdAttribute(1610809375)]
        object WriteSocket(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string IP, 
            [InAttribute()] [OutAttribute()] ref int Port, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string Msg, 
            [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref short Srv);
        
        /// <summary>
        /// Pass crosses as a freshly allocated BSTR; the returned BSTR is copied into a new managed
        /// string and freed by the marshaller, so the caller holds only the managed copy.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [DispIdAttribute(1610809382)]
        string SendPassword([MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Pass);
        
        /// <summary>
        /// VAddress is a short here, so callers holding the int addresses used by ReadCard or
        /// ReadLogCard must narrow them, and an unchecked cast of a value above 32767 wraps to a
        /// negative number, for example 40000 becomes -25536. Srv is copied both ways.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809389)]
        void ReadNumTransAux(
            [InAttribute()] short VAddress, 
            [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Srv is a ref int here, not the ref short most members use, so the caller must pass an
        /// int variable; passing a short variable by ref does not compile.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809390)]
        void ReadLogCard(
            [InAttribute()] int VAddress,
            [InAttribute()] [OutAttribute()] ref int Srv);
        
        /// <summary>
        /// Srv is again a ref int, and Pwr is required rather than optional; both arguments after
        /// VAddress are copied back after the call.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809391)]
        void DeleteAllMemoryAux(
            [InAttribute()] int VAddress, 
            [InAttribute()] [OutAttribute()] ref int Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string Pwr);
        
        /// <summary>
        /// Argument-free query returning a short; like MaxPlc and MaxEny it has no ref outputs, so
        /// the return value is its only result.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809399)]
        short MaxSrv();
        
        /// <summary>
        /// Same shape as MaxSrv: no inputs and a short result passed back as the native side
        /// returns it.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809400)]
        short MaxPlc();
        
        /// <summary>
        /// Ind is in only and the int result is the native return value; Srv is copied in and back,
        /// so its value after the call may differ from the one passed.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809401)]
        int PlcType(
            [InAttribute()] short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Address is in only; Ind and Srv are required ref shorts, while ShortDt, Value and Code
        /// are optional. ShortDt is a ref bool, so a native write to it is visible to the caller
        /// after the call, separately from the int result.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809402)]
        int DT(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Address, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref bool ShortDt, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Value, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Code);
        
        /// <summary>
        /// Address here is a short, not a string, so it cannot take the textual addresses that
        /// members such as PLC_IN accept. Srv is required, Value and Code may be omitted, and the
        /// BSTR result becomes a managed string.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809403)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string WK0(
            [InAttribute()] short Address, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Value, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Code);
        
        /// <summary>
        /// Address is in only; Ind and Srv are both required and copied back; the bool result is
        /// the native return value.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809406)]
        bool PLC_IN(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Address, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Same signature as PLC_IN; only DispId and slot differ, so calling one through the
        /// other's slot would run the other native function without any error, which is why the
        /// declared order matters.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809407)]
        bool PLC_OUT(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Address, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Takes a string Address, required ref Ind and Srv, and optional ref Value and Code, and
        /// returns a bool; optional BSTR arguments left out are supplied by the compiler and
        /// whatever is written back to them is dropped.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809410)]
        bool WR(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Address, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Value, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Code);
        
        /// <summary>
        /// Shares its parameter list with WR but returns an int instead of a bool.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809411)]
        int SV(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Address, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Value, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Code);
        
        /// <summary>
        /// Three-argument form: string Address in, Ind and Srv copied both ways, int result.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809412)]
        int EV(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Address, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Unlike WK0 it has no Srv argument: a short Address in, optional ref Value and Code, and
        /// a BSTR result.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809413)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string WK1(
            [InAttribute()] short Address, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Value, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Code);
        
        /// <summary>
        /// Same parameters as PLC_IN and PLC_OUT, with a bool result.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809414)]
        bool MX(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Address, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Same parameter list and bool result as WR.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809415)]
        bool MY(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Address, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Value, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Code);
        
        /// <summary>
        /// Address is a short, not a string as in MX; Ind and Srv are required ref shorts; the
        /// result is a bool.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809416)]
        bool IH(
            [InAttribute()] short Address, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// A short Address, then Ind, Srv and optional Value and Code, matching MY apart from the
        /// address type.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809417)]
        bool OH(
            [InAttribute()] short Address, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Value, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Code);
        
        /// <summary>
        /// Parameter list identical to WR and MY, so the same set of caller variables fits any of
        /// the three.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809420)]
        bool WL(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Address, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Value, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Code);
        
        /// <summary>
        /// Same six parameters as DT, including the optional ref bool ShortDt, and the same int
        /// result.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809421)]
        int LDT(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Address, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref bool ShortDt, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Value, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Code);
        
        /// <summary>
        /// Takes Ind by value, a required ref Srv and optional Value and Code; the result is a
        /// bool.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809422)]
        bool K0(
            [InAttribute()] short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Value, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Code);
        
        /// <summary>
        /// Like K0 without the Srv argument.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809423)]
        bool K1(
            [InAttribute()] short Ind, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Value, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Code);
        
        /// <summary>
        /// Point is in only; Value and Code are optional refs; the BSTR result is converted to a
        /// managed string, and a null BSTR comes back as null.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809439)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string DataPoint(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Point, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Value, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Code);
        
        /// <summary>
        /// One in-only string and a BSTR result with no ref arguments, so the call cannot change
        /// any caller variable.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809455)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string Send_Log([MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Msg);
        
        /// <summary>
        /// Third argument-free short query alongside MaxSrv and MaxPlc.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809463)]
        short MaxEny();
        
        /// <summary>
        /// Ind is in only; Srv is copied both ways; the result is a BSTR turned into a managed
        /// string.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809472)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string EnergyData(
            [InAttribute()] short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Value is the in-only string here, unlike most members where Value is an optional ref;
        /// Ind and Srv are required and Code is optional.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809473)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string AuxEnergy(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Value, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Code);
        
        /// <summary>
        /// Short in and short returned, with Srv round-tripped; compare VirtualAddress, which takes
        /// a short named CPU_Address and returns an int.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809474)]
        short CPU_Address(
            [InAttribute()] short Address, 
            [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Num_card is in only; level, Data and Ora are required ref strings and XData1 and XData2
        /// optional ones; the short result is separate from these. The required refs need string
        /// variables, since their contents may be replaced.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809482)]
        short Local_card(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Num_card, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string level, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string Data, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string Ora, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string XData1, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string XData2);
        
        /// <summary>
        /// Num_Fascia goes in by value; Inizio, Fine, Address and Svr are required and copied back;
        /// Pwr may be omitted. Set_Band has the same layout under other parameter names.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809483)]
        void Set_Fasce(
            [InAttribute()] short Num_Fascia, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string Inizio, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string Fine, 
            [InAttribute()] [OutAttribute()] ref short Address, 
            [InAttribute()] [OutAttribute()] ref short Svr, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Code is an int in only; Srv is required and Data optional; there is no return value, so
        /// results arrive only through the refs or as an exception.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809491)]
        void Busy(
            [InAttribute()] int Code,
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Data);
        
        /// <summary>
        /// NameFile is by value, so the optional Srv is the only argument that can come back
        /// changed.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809492)]
        void FrameCapture(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string NameFile, 
            [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref short Srv);
        
        /// <summary>
        /// TimeRecorder is a short in only; NameFile is a required ref string here, unlike in
        /// FrameCapture, so the native side may replace its contents.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809493)]
        void VideoCapture(
            [InAttribute()] short TimeRecorder, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string NameFile, 
            [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref short Srv);
        
        /// <summary>
        /// Value is a short passed by value, so it is limited to -32768 to 32767; Srv may be
        /// omitted.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809494)]
        void SetUpperLimit(
            [InAttribute()] short Value, 
            [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref short Srv);
        
        /// <summary>
        /// Same signature as SetUpperLimit, in the following slot.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809495)]
        void SetLowerLimit(
            [InAttribute()] short Value, 
            [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref short Srv);
        
        /// <summary>
        /// Destination is an int by value, NameFile a required ref string and Srv optional.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809496)]
        void MyVideo(
            [InAttribute()] int Destination,
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string NameFile, 
            [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref short Srv);
        
        /// <summary>
        /// Takes a short CPU_Address and returns an int, so the result can hold values a short
        /// could not; Srv is round-tripped.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809502)]
        int VirtualAddress(
            [InAttribute()] short CPU_Address, 
            [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Process is an int in; the result is a 4-byte single-precision float, so it carries about
        /// seven significant digits.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809507)]
        float TaskTime(
            [InAttribute()] int Process, 
            [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// One in-only Command string and a BSTR result; no ref arguments.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [DispIdAttribute(1610809508)]
        string SysCnf([MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Command);
        
        /// <summary>
        /// Short Address in; Ind and Srv copied back; BSTR result.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [DispIdAttribute(1610809521)]
        string MSV(
            [InAttribute()] short Address, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Adds optional Value and Code to the MSV parameter list.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [DispIdAttribute(1610809522)]
        string MEV(
            [InAttribute()] short Address, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Value, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Code);
        
        /// <summary>
        /// Ind is in only, while Srv and a required Pwr are ref and copied back.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809530)]
        void ResetInput(
            [InAttribute()] short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string Pwr);
        
        /// <summary>
        /// ValueLed is by value, but ValueBuzzer, Ind, Srv and Pwr are required refs, so the call
        /// can change each of these caller variables.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809538)]
        void SetLedPRX(
            [InAttribute()] short ValueLed, 
            [InAttribute()] [OutAttribute()] ref short ValueBuzzer, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string Pwr);
        
        /// <summary>
        /// Num_Inp in; Ind, Srv and a required Pwr copied both ways. ResetOneInputIO extends this
        /// list with MasterIO, SlaveIO and IS_Slave.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809546)]
        void ResetOneInput(
            [InAttribute()] short Num_Inp, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string Pwr);
        
        /// <summary>
        /// Value is an in-only string; TimeOFF, Ind and Srv are required ref shorts and Pwr is
        /// optional.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809554)]
        void WriteDSPBuzzer(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Value, 
            [InAttribute()] [OutAttribute()] ref short TimeOFF, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Identical signature to WriteDSPBuzzer, in the next slot.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809555)]
        void WriteDSPBackLight(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Value, 
            [InAttribute()] [OutAttribute()] ref short TimeOFF, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Msg is in only; the eight shorts after it are required refs in the order Num_Line,
        /// LineMode, BuzzMode, BuzzTime, LedMode, LedTime, Ind, Srv. Because they share one type,
        /// swapping two of them still compiles, so argument order must be checked by hand or
        /// written with named arguments.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809556)]
        void DSPWriteMsg(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Msg, 
            [InAttribute()] [OutAttribute()] ref short Num_Line, 
            [InAttribute()] [OutAttribute()] ref short LineMode, 
            [InAttribute()] [OutAttribute()] ref short BuzzMode, 
            [InAttribute()] [OutAttribute()] ref short BuzzTime, 
            [InAttribute()] [OutAttribute()] ref short LedMode, 
            [InAttribute()] [OutAttribute()] ref short LedTime, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// MsgL1 is in only, while MsgL2 and MsgL3 are required ref strings; there is no Num_Line,
        /// and the seven shorts from LineMode to Srv follow as in DSPWriteMsg.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809557)]
        void DSPWrite3Msg(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string MsgL1, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string MsgL2, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string MsgL3, 
            [InAttribute()] [OutAttribute()] ref short LineMode, 
            [InAttribute()] [OutAttribute()] ref short BuzzMode, 
            [InAttribute()] [OutAttribute()] ref short BuzzTime, 
            [InAttribute()] [OutAttribute()] ref short LedMode, 
            [InAttribute()] [OutAttribute()] ref short LedTime, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Adds MsgL4 as a fourth ref string to the DSPWrite3Msg layout; everything after it is
        /// unchanged.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809558)]
        void DSPWrite4Msg(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string MsgL1, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string MsgL2, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string MsgL3, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string MsgL4, 
            [InAttribute()] [OutAttribute()] ref short LineMode, 
            [InAttribute()] [OutAttribute()] ref short BuzzMode, 
            [InAttribute()] [OutAttribute()] ref short BuzzTime, 
            [InAttribute()] [OutAttribute()] ref short LedMode, 
            [InAttribute()] [OutAttribute()] ref short LedTime, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Ind in, Srv required, Pwr optional; no return value.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809559)]
        void ReadDisplay(
            [InAttribute()] short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Button is in only; Ind, Srv and the optional Pwr may come back changed.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809567)]
        void ResetButtonDSP(
            [InAttribute()] short Button, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Command in, optional ref Value, BSTR result; since Value is copied both ways it can
        /// carry data in and receive data back in the same call.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [DispIdAttribute(1610809584)]
        string SysCnfAux(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Command,
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Value);
        
        /// <summary>
        /// Same signature as SysCnfAux.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [DispIdAttribute(1610809585)]
        string SysCnfPlc(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Command,
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Value);
        
        /// <summary>
        /// Name is the only argument and is not copied back; with no result, only an exception
        /// signals failure.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809586)]
        void ProcessName([MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Name);
        
        /// <summary>
        /// WordOut is a required ref string, so the caller must supply a string variable; Ind and
        /// Srv are required and Pwr optional.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809594)]
        void SetAllOutput(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string WordOut, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Code is an int in; Ind and Srv are required; Value and Pwr are optional refs.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809595)]
        void SubCode(
            [InAttribute()] int Code,
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Value, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Value is a short in, unlike the string Value in most members; Ind and Srv are required,
        /// Pwr optional.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809596)]
        void ReadLogCassaforte(
            [InAttribute()] short Value, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// CodeImp is the only in-only argument. CardNum is a ref int and level a ref short, so
        /// they need variables of exactly those types; FlagControl, DateScad and HourScad are ref
        /// strings; Timeframes is required, Data1 and Data2 optional ints. The BSTR result comes
        /// back in addition to these outputs.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [DispIdAttribute(1610809618)]
        string WriteCard(
            [InAttribute()] int CodeImp, 
            [InAttribute()] [OutAttribute()] ref int CardNum, 
            [InAttribute()] [OutAttribute()] ref short level, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string FlagControl, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string DateScad, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string HourScad, 
            [InAttribute()] [OutAttribute()] ref short Timeframes, 
            [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref int Data1, 
            [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref int Data2);
        
        /// <summary>
        /// CodeA and LivA are required, while CodeB and LivB are optional and sit after Pwr, so a
        /// caller passing only the first pair can omit Pwr, CodeB and LivB together.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809627)]
        void WriteValidCode(
            [InAttribute()] int CodeA,
            [InAttribute()] [OutAttribute()] ref short LivA, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Pwr, 
            [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref int CodeB, 
            [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref short LivB);
        
        /// <summary>
        /// Address in; value1, value2, Ind and Srv are required; Code and value3 to Value8 are
        /// seven optional strings. Because Code sits between Srv and value3, positional callers
        /// must pass it before the later values; named arguments avoid misplacing it.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809638)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string MDT(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Address, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string value1, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string value2, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Code, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string value3, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Value4, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Value5, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Value6, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Value7, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Value8);
        
        /// <summary>
        /// Value is an int in; Ind and Srv are required, Pwr optional.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809647)]
        void SetOutPrx(
            [InAttribute()] int Value,
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Same parameters and bool result as WR, MY and WL.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809662)]
        bool WY(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Address, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Value, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Code);
        
        /// <summary>
        /// One in-only string and a byte result, so the value returned is limited to 0 to 255.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809671)]
        byte ByteDecode([MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string CodeByte);
        
        /// <summary>
        /// Value is an in-only string; Ind and Srv required; Pwr optional.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809680)]
        void CommandScene(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Value, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Ind in, Srv copied back; no result.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809681)]
        void ReadDimmer(
            [InAttribute()] short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Register is in only; Value, Ind and Srv are required ref shorts and Pwr optional. Value
        /// is ref, so the caller's variable may hold a different number after the write.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809682)]
        void WriteDimmer(
            [InAttribute()] short Register, 
            [InAttribute()] [OutAttribute()] ref short Value, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// No arguments and no result; returning signals completion and an exception signals
        /// failure.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809691)]
        void StartServer();
        
        /// <summary>
        /// Same shape as StartServer.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809692)]
        void StartWorkstation();
        
        /// <summary>
        /// myName is in only; ISActive is a ref bool, so the caller reads it after the call
        /// together with the int result.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809693)]
        int SerchApp(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string myName,
            [InAttribute()] [OutAttribute()] ref bool ISActive);
        
        /// <summary>
        /// lForm is marshalled as an IDispatch pointer, so the object passed must be exposable
        /// through IDispatch; because it is ref, the native side can hand back a different object
        /// in its place.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809719)]
        void LockMouse(
            [MarshalAsAttribute(UnmanagedType.IDispatch)] [InAttribute()] [OutAttribute()] ref object lForm);

        /// <summary>
        /// Takes nothing, so no argument ties it to a particular LockMouse call.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809720)]
        void UnlockMouse();
        
        /// <summary>
        /// Flag is a short in; Srv required, Value optional; bool result.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809737)]
        bool Ext_Process_Flag(
            [InAttribute()] short Flag, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Value);
        
        /// <summary>
        /// Value in, Ind and Srv required, Pwr optional; the same layout as CommandScene.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809746)]
        void WriteEnabledCnfDSP(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Value, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Also the CommandScene layout, with the in-only string named Code.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809747)]
        void WriteDSPSetting(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Code, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Cmd is in only; Id and Srv are required ref shorts; Value is optional.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809756)]
        void MultimediaPlayer(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Cmd, 
            [InAttribute()] [OutAttribute()] ref short Id, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Value);
        
        /// <summary>
        /// key is a short in; name1, name2, nameValue and Value are required ref strings; the
        /// result is a separate BSTR.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809758)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string IntSyswin(
            [InAttribute()] short key, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string name1, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string name2, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string nameValue, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string Value);
        
        /// <summary>
        /// Ind in, Srv copied back, BSTR result; CounterIn2 and CounterIn3 share this signature in
        /// the next two slots.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [DispIdAttribute(1610809768)]
        string CounterIn1(
            [InAttribute()] short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Same signature as CounterIn1.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [DispIdAttribute(1610809769)]
        string CounterIn2(
            [InAttribute()] short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Same signature as CounterIn1 and CounterIn2; each has its own DispId, so late-bound
        /// callers pick among them by id rather than by position.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [DispIdAttribute(1610809770)]
        string CounterIn3(
            [InAttribute()] short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Same Ind and Srv pair as CounterIn1 but with no result.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809771)]
        void ReadCounter(
            [InAttribute()] short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Argument-free call returning a BSTR as a managed string.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [DispIdAttribute(1610809772)]
        string ObjVersion();
        
        /// <summary>
        /// NumReg, Ind and Srv are required ref shorts; Value defaults to an empty string when
        /// omitted, while Code has no stated default. The int result is separate from these
        /// outputs.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809787)]
        int DTHP(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Address, 
            [InAttribute()] [OutAttribute()] ref short NumReg, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute("")] ref string Value, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Code);
        
        /// <summary>
        /// Short Address in, Ind and Srv round-tripped, and a Flag returned, the same return type
        /// as WordDecode.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809788)]
        Flag HP_ReadIO(
            [InAttribute()] short Address, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Registry is in only; Root, key, Section and nameValue are required ref strings; Value is
        /// optional and is "*" when left out.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [DispIdAttribute(1610809798)]
        string XML(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Registry, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string Root, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string key, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string Section, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string nameValue, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute("*")] ref string Value);
        
        /// <summary>
        /// Buffer is an int in; Ind and Srv are required; the result is a float.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809817)]
        float BufferCount(
            [InAttribute()] int Buffer,
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Pause is an int by value and is 10 when the caller omits it; the compiler writes the 10
        /// into each call site, so changing this default affects only code compiled afterwards.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809819)]
        void CallFilter([InAttribute()] [Optional, DefaultParameterValue(10)] int Pause);
        
        /// <summary>
        /// Index is a short in; Ind and Srv are required, Pwr optional.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809830)]
        void ReadDaikinMode(
            [InAttribute()] short Index, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Command is an int in; Value is a required ref string, followed by Ind and Srv; there is
        /// no Pwr argument, unlike HP_WriteConfiguration.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809841)]
        void HP_ReadConfiguration(
            [InAttribute()] int Command, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string Value, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Adds a required Pwr to the HP_ReadConfiguration list; none of its arguments is optional.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809842)]
        void HP_WriteConfiguration(
            [InAttribute()] int Command, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string Value, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string Pwr);
        
        /// <summary>
        /// DayWeek is in only; Master, Node, Ind and Srv are required ref shorts.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809843)]
        void HP_ReadChrono(
            [InAttribute()] short DayWeek, 
            [InAttribute()] [OutAttribute()] ref short Master, 
            [InAttribute()] [OutAttribute()] ref short Node, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Master is in only; Node, Group, Hour1 to Hour8, DayWeek, Ind and Srv are thirteen
        /// required ref shorts, followed by a required Pwr. With so many refs of one type, a
        /// positional call that swaps two still compiles, so named arguments keep them straight.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809844)]
        void HP_WriteChrono(
            [InAttribute()] short Master, 
            [InAttribute()] [OutAttribute()] ref short Node, 
            [InAttribute()] [OutAttribute()] ref short Group, 
            [InAttribute()] [OutAttribute()] ref short Hour1, 
            [InAttribute()] [OutAttribute()] ref short Hour2, 
            [InAttribute()] [OutAttribute()] ref short Hour3, 
            [InAttribute()] [OutAttribute()] ref short Hour4, 
            [InAttribute()] [OutAttribute()] ref short Hour5, 
            [InAttribute()] [OutAttribute()] ref short Hour6, 
            [InAttribute()] [OutAttribute()] ref short Hour7, 
            [InAttribute()] [OutAttribute()] ref short Hour8, 
            [InAttribute()] [OutAttribute()] ref short DayWeek, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string Pwr);

        /// <summary>
        /// Num_Inp is in only; MasterIO and SlaveIO are ref shorts and IS_Slave a ref bool, then
        /// Ind, Srv and a required Pwr; nothing is optional.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809845)]
        void ResetOneInputIO(
            [InAttribute()] short Num_Inp, 
            [InAttribute()] [OutAttribute()] ref short MasterIO, 
            [InAttribute()] [OutAttribute()] ref short SlaveIO,
            [InAttribute()] [OutAttribute()] ref bool IS_Slave,
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string Pwr);
                
        /// <summary>
        /// Mode is a byte in; Channel, Value, Delay1, Delay2, Ind and Srv are required ref shorts;
        /// Attended is an optional ref bool and Pwr an optional string defaulting to empty. Value
        /// is a short here while DMX_WriteDefaultValue takes a byte, so a value above 255 fits only
        /// this call.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809856)]
        void DMX_SetValue(
            [InAttribute()] byte Mode, 
            [InAttribute()] [OutAttribute()] ref short Channel, 
            [InAttribute()] [OutAttribute()] ref short Value, 
            [InAttribute()] [OutAttribute()] ref short Delay1, 
            [InAttribute()] [OutAttribute()] ref short Delay2, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref bool Attended, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// Mode is a byte in; Channel, Ind and Srv are copied both ways.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809857)]
        void DMX_ReadValue(
            [InAttribute()] byte Mode, 
            [InAttribute()] [OutAttribute()] ref short Channel, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Same signature as DMX_ReadValue.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809858)]
        void DMX_ReadDefaultValue(
            [InAttribute()] byte Mode, 
            [InAttribute()] [OutAttribute()] ref short Channel, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Value is a ref byte, so it holds 0 to 255; Channel, Ind and Srv are required and Pwr
        /// defaults to empty.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809859)]
        void DMX_WriteDefaultValue(
            [InAttribute()] byte Mode, 
            [InAttribute()] [OutAttribute()] ref short Channel, 
            [InAttribute()] [OutAttribute()] ref byte Value, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// Ind is in only here, so the call can change only Srv and the optional Pwr.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809860)]
        void DMX_Reset(
            [InAttribute()] short Ind,
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// XC_Code is an int in; Data is a required ref string; Ind is a ref int rather than the
        /// usual ref short, so an int variable must be passed; Srv is required and Pwr defaults to
        /// empty.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809871)]
        void WriteValue(
            [InAttribute()] int XC_Code, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string Data, 
            [InAttribute()] [OutAttribute()] ref int Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// Same signature as WriteValue; Data is copied both ways, so whatever the native side puts
        /// in it is visible after the call.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809872)]
        void ReadValue(
            [InAttribute()] int XC_Code, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string Data, 
            [InAttribute()] [OutAttribute()] ref int Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// Takes an int by value and returns a Flag, like HP_ReadIO; nothing is written back to the
        /// caller.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809873)]
        Flag WordDecode([InAttribute()] int WordValue);
        
        /// <summary>
        /// NPhone is in only; Activity, VAddress and Svr are required, VAddress as a ref int.
        /// Master is 5 when omitted, written as (short)5 because DefaultParameterValue must hold a
        /// value of the parameter's own type and a bare 5 would be an int. Pwr is optional with no
        /// stated default.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809884)]
        void Enabled_Phone(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string NPhone, 
            [InAttribute()] [OutAttribute()] ref short Activity, 
            [InAttribute()] [OutAttribute()] ref int VAddress, 
            [InAttribute()] [OutAttribute()] ref short Svr, 
            [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute((short)5)] ref short Master, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Ind is an int in; Srv required; Pwr defaults to empty. MasterHP is an optional ref bool
        /// here, while CheckPhone, ReadPhone and DeleteAllPhone declare MasterHP as a short.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809885)]
        void DeleteGsmLog(
            [InAttribute()] int Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute("")] ref string Pwr, 
            [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref bool MasterHP);
        
        /// <summary>
        /// Extends the DeleteGsmLog list with NumLog, an optional ref int that is 65535 when
        /// omitted; the default is an int literal for an int parameter, so it needs no cast, unlike
        /// the short defaults nearby.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809886)]
        void ReadGsmLog(
            [InAttribute()] int Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute("")] ref string Pwr, 
            [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref bool MasterHP, 
            [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute(65535)] ref int NumLog);
        
        /// <summary>
        /// NPhone in; Ind is a ref int; Srv required; MasterHP is a ref short defaulting to 0
        /// through an explicit short cast.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809887)]
        void CheckPhone(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string NPhone, 
            [InAttribute()] [OutAttribute()] ref int Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute((short)0)] ref short MasterHP);
        
        /// <summary>
        /// Ind is an int passed by value; Srv is required; MasterHP is an optional short defaulting
        /// to 0.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809888)]
        void ReadPhone(
            [InAttribute()] int Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute((short)0)] ref short MasterHP);
        
        /// <summary>
        /// Same signature as ReadPhone.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809889)]
        void DeleteAllPhone(
            [InAttribute()] int Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute((short)0)] ref short MasterHP);
        
        /// <summary>
        /// NameFile in; MyMonth is an optional ref byte and MyYear and RootData optional ref
        /// strings, so the call can be made with NameFile alone.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809890)]
        void Log_Show(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string NameFile, 
            [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref byte MyMonth, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string MyYear, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string RootData);
        
        /// <summary>
        /// Send_SMS with an extra required Ind between Msg and Srv; Pwr is required here too.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809898)]
        void Send_SMS_HP(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string PhoneNumber, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string Msg, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string Pwr);
        
        /// <summary>
        /// int in and int out, with no ref arguments and no Srv, so only the return value or an
        /// exception reports anything.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809909)]
        int WordToInteger(
            [InAttribute()] int Valore);
        
        /// <summary>
        /// Same shape as WordToInteger.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809910)]
        int IntegertoWord(
            [InAttribute()] int Value);
        
        /// <summary>
        /// Enabled_Phone with TimeFrame, a required ref short, inserted after Activity; Master is
        /// still 5 when omitted and Pwr is optional.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809921)]
        void Enabled_PhonePass(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string NPhone, 
            [InAttribute()] [OutAttribute()] ref short Activity, 
            [InAttribute()] [OutAttribute()] ref short TimeFrame, 
            [InAttribute()] [OutAttribute()] ref int VAddress, 
            [InAttribute()] [OutAttribute()] ref short Svr, 
            [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute((short)5)] ref short Master, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// NBand in; Ind is a ref int and Srv a ref short; Pwr defaults to empty.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809932)]
        void Read_Band(
            [InAttribute()] short NBand, 
            [InAttribute()] [OutAttribute()] ref int Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// Same layout as Set_Fasce: NBand in, StartHour and StopHour as required ref strings,
        /// Address and Svr required, Pwr optional without a stated default.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809933)]
        void Set_Band(
            [InAttribute()] short NBand, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string StartHour, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string StopHour, 
            [InAttribute()] [OutAttribute()] ref short Address, 
            [InAttribute()] [OutAttribute()] ref short Svr, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Master in; Line, Ballast, Value, Ind and Srv are required ref shorts; Pwr defaults to
        /// empty.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809944)]
        void DALI_OnOff_Ballast(
            [InAttribute()] short Master, 
            [InAttribute()] [OutAttribute()] ref short Line, 
            [InAttribute()] [OutAttribute()] ref short Ballast, 
            [InAttribute()] [OutAttribute()] ref short Value, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// DALI_OnOff_Ballast with Group in place of Ballast; the two take identical types, so
        /// calling the wrong one still compiles.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809945)]
        void DALI_OnOff_Group(
            [InAttribute()] short Master, 
            [InAttribute()] [OutAttribute()] ref short Line, 
            [InAttribute()] [OutAttribute()] ref short Group, 
            [InAttribute()] [OutAttribute()] ref short Value, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// level and Fade are ref bytes, 0 to 255, placed between the short Ballast and Ind; Pwr
        /// defaults to empty.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809946)]
        void DALI_Dimmer_Ballast(
            [InAttribute()] short Master, 
            [InAttribute()] [OutAttribute()] ref short Line, 
            [InAttribute()] [OutAttribute()] ref short Ballast, 
            [InAttribute()] [OutAttribute()] ref byte level, 
            [InAttribute()] [OutAttribute()] ref byte Fade, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// DALI_Dimmer_Ballast with Group in place of Ballast.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809947)]
        void DALI_Dimmer_Group(
            [InAttribute()] short Master, 
            [InAttribute()] [OutAttribute()] ref short Line, 
            [InAttribute()] [OutAttribute()] ref short Group, 
            [InAttribute()] [OutAttribute()] ref byte level, 
            [InAttribute()] [OutAttribute()] ref byte Fade, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// SceneL1 and SceneL2 are typed as System.Array, so arrays of any element type and rank
        /// compile here and the element type must be one the native side accepts; being ref, either
        /// array reference can be replaced by the call.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809948)]
        void DALI_Go_To_Scene(
            [InAttribute()] short Master, 
            [InAttribute()] [OutAttribute()] ref System.Array SceneL1, 
            [InAttribute()] [OutAttribute()] ref System.Array SceneL2, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// Ind in, Srv copied back, nothing returned.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809949)]
        void HP_ReadStatusDALI(
            [InAttribute()] short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Every argument is ref, Master included, so unlike most members there is no in-only
        /// input; Cmd is an int and PacWrite a bool. The BSTR result is returned in addition to
        /// whatever the call writes back.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809968)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string FillPacket(
            [InAttribute()] [OutAttribute()] ref short Master, 
            [InAttribute()] [OutAttribute()] ref short Node, 
            [InAttribute()] [OutAttribute()] ref bool PacWrite, 
            [InAttribute()] [OutAttribute()] ref int Cmd, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string subCmd);
        
        /// <summary>
        /// Master in; Zone is a ref short and Value a ref int, then Ind and Srv; Pwr defaults to
        /// empty.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809979)]
        void Set_Digital_AV(
            [InAttribute()] short Master, 
            [InAttribute()] [OutAttribute()] ref short Zone, 
            [InAttribute()] [OutAttribute()] ref int Value, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// Master in; Zone, Ind and Srv round-tripped; no Pwr argument.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809980)]
        void Read_Digital_AV(
            [InAttribute()] short Master, 
            [InAttribute()] [OutAttribute()] ref short Zone, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Set_Digital_AV with a ref short Command between Zone and Value.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809981)]
        void Set_Analog_AV(
            [InAttribute()] short Master, 
            [InAttribute()] [OutAttribute()] ref short Zone, 
            [InAttribute()] [OutAttribute()] ref short Command, 
            [InAttribute()] [OutAttribute()] ref int Value, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute("")] ref string Pwr);

        /// <summary>
        /// Read_Digital_AV with a ref short Command after Zone.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809982)]
        void Read_Analog_AV(
            [InAttribute()] short Master, 
            [InAttribute()] [OutAttribute()] ref short Zone, 
            [InAttribute()] [OutAttribute()] ref short Command, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Master in; Scenery, Ind and Srv required; Pwr defaults to empty.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809983)]
        void Set_Scenery_AV(
            [InAttribute()] short Master, 
            [InAttribute()] [OutAttribute()] ref short Scenery, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// IR_Command is a ref System.Array, like the scene arrays of DALI_Go_To_Scene, so its
        /// element type is not checked at compile time.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809984)]
        void IR_Command_AV(
            [InAttribute()] short Master, 
            [InAttribute()] [OutAttribute()] ref System.Array IR_Command, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// Master in; Ind and Srv round-tripped; Pwr defaults to empty.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610809995)]
        void Reset_AV(
            [InAttribute()] short Master, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// VirtualAddress with Master and Node added as ref shorts before Srv; the int result comes
        /// back alongside them.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610810011)]
        int VirtualCpu_Address(
            [InAttribute()] short CPU_Address, 
            [InAttribute()] [OutAttribute()] ref short Master, 
            [InAttribute()] [OutAttribute()] ref short Node, 
            [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Value is optional yet passed by value, as is CallFilter's Pause, and is an empty string
        /// when omitted; Code is an optional ref string; the result is a bool.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610810014)]
        bool StandbySvr(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute("")] string Value, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Code);
        
        /// <summary>
        /// Ind in, Srv copied back, no result.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610810025)]
        void Status(
            [InAttribute()] short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Register is an int in; Bit is a ref byte and Value a ref bool, then required Ind and Srv
        /// and an optional Code; the int result is separate.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610810041)]
        int WriteBit(
            [InAttribute()] int Register, 
            [InAttribute()] [OutAttribute()] ref byte Bit, 
            [InAttribute()] [OutAttribute()] ref bool Value, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Code);
        
        /// <summary>
        /// Master in; Node, Ind, Srv and Cmd are required ref shorts, subCmd a required ref string
        /// and SendWrite a required ref bool. Cmd is a short here while FillPacket declares its Cmd
        /// as an int. Pwr carries a DefaultParameterValue, so the compiler inserts that literal
        /// when it is omitted.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610810055)]
        void SendFillPacked(
            [InAttribute()] short Master, 
            [InAttribute()] [OutAttribute()] ref short Node, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [InAttribute()] [OutAttribute()] ref short Cmd, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string subCmd, 
            [InAttribute()] [OutAttribute()] ref bool SendWrite, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute("pippo")] ref string Pwr);
        
        /// <summary>
        /// Master in; Node, Ind and Srv required; Pwr defaults to empty.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610810066)]
        void SendEnabled(
            [InAttribute()] short Master, 
            [InAttribute()] [OutAttribute()] ref short Node, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute("")] ref string Pwr);

        /// <summary>
        /// Address in; Subject and Msg are required ref strings and Srv required; Attachment
        /// defaults to empty, while Pwr is optional with no stated default.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610810084)]
        void Service_Email(
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] string Address, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string Subject, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string Msg, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute("")] ref string Attachment, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Master in; NBand, Ind and Srv required; Pwr defaults to empty.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610810095)]
        void Read_BandPhonePass(
            [InAttribute()] short Master, 
            [InAttribute()] [OutAttribute()] ref short NBand, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// Splits the band limits into StartHour, StartMinute, StopHour and StopMinute, four
        /// required ref strings, where Set_Band has only StartHour and StopHour; Master is in only
        /// and Pwr defaults to empty.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610810096)]
        void Set_BandPhonePass(
            [InAttribute()] short Master, 
            [InAttribute()] [OutAttribute()] ref short NBand, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string StartHour, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string StartMinute, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string StopHour, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string StopMinute, 
            [InAttribute()] [OutAttribute()] ref short Ind, 
            [InAttribute()] [OutAttribute()] ref short Srv, 
            [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] [OptionalAttribute()] [DefaultParameterValueAttribute("")] ref string Pwr);
    }
}
