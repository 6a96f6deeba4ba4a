/*
 * Declares the managed view of one COM interface exposed by an external component, so .NET code
 * can call that component through a runtime callable wrapper rather than through reflection. A COM
 * object obtained elsewhere is cast to this interface, and every member call is then forwarded by
 * the runtime: strings cross as BSTRs, bools as VARIANT_BOOLs and the object results as VARIANTs.
 * Most methods return their results through ref parameters, whose values are copied in before the
 * call and copied back afterwards. These are typically a short Srv or Svr, often a short or int
 * Ind, and frequently a BSTR Pwr. No managed state is kept. The one property, DisabledServer, is
 * read and written on the COM object itself.
 */
namespace Drive_Xcomm {
    /// <summary>
    /// ComImport with this Guid makes the runtime query the COM object for exactly this interface
    /// id when the wrapper is cast, so the Guid must not change; FHidden only hides the interface
    /// from type-library browsers. With no InterfaceType attribute the interface is treated as
    /// dual, so early-bound calls use vtable slots in declaration order: inserting, removing or
    /// reordering members shifts every later slot, while each DispId serves only IDispatch callers.
    /// No member has PreserveSig, so a failing HRESULT surfaces as an exception. Because this is a
    /// ComImport interface, C# callers may omit ref on arguments; a temporary then receives the
    /// write-back and it is lost.
    /// </summary>
    [System.Runtime.InteropServices.ComImport,System.Runtime.InteropServices.Guid("5F5DCDB3-057F-45FC-B87A-7C6CDAE975C8"),System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public interface XComm___v43 {
        /// <summary>
        /// This is the only property. Its getter and setter share one DispId because IDispatch
        /// tells a property get from a put by the invoke flags, not by id. The bool travels as a
        /// VARIANT_BOOL, and every read or assignment is a separate call into the component, since
        /// no managed field backs it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027072)]
        bool DisabledServer {[System.Runtime.InteropServices.DispId(1745027072)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]get;[System.Runtime.InteropServices.DispId(1745027072)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)][param: System.Runtime.InteropServices.In]set;}

        /// <summary>
        /// NCard goes in by value. Activity, VAddress and Svr are ref, so any value the COM side
        /// writes lands in the caller's variable. Pwr and Delay are Optional with no declared
        /// default, so a C# caller that leaves them out sends null for Pwr and 0 for Delay.
        /// VAddress is an int, the same width that ReadCard takes.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809350)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Enabled_Card([System.Runtime.InteropServices.In] int NCard,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Activity,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref int VAddress,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Svr,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional] ref short Delay);

        /// <summary>
        /// VAddress is an int passed by value, so nothing comes back through it. Svr is a ref
        /// short, and Pwr is optional with no declared default, so omitting it sends null. The call
        /// returns nothing, which leaves Svr and Pwr as the only outputs.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809351)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadCard([System.Runtime.InteropServices.In] int VAddress,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Svr,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes no arguments and returns a bool marshaled as a VARIANT_BOOL, which the wrapper
        /// converts to plain true or false. Nothing in this declaration requires it to be called
        /// before any other member.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809352)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ConnectSRV();

        /// <summary>
        /// Has the same shape as ConnectSRV: no arguments and a bool result. The two occupy
        /// separate vtable slots, so swapping their declaration order would make each name invoke
        /// the other's implementation without any compile error.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809353)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ConnectWS();

        /// <summary>
        /// PhoneNumber is in-only, while Msg, Srv and Pwr are all required refs, unlike the
        /// optional Pwr of the card methods. A changed Msg or Pwr comes back as a new string that
        /// replaces the one in the caller's variable, because each BSTR is copied across the
        /// boundary in both directions.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809359)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Send_SMS([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string PhoneNumber,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Has the same four-parameter shape as Send_SMS, with Address in place of PhoneNumber.
        /// Because the argument lists match, a call built for one compiles for the other, and only
        /// the method name tells them apart at a call site.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809360)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Send_E_Mail([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// This is the third member of the same four-argument pattern, with FaxNumber first. Srv is
        /// a short, so a caller holding an int must cast it. Values outside -32768 to 32767 wrap in
        /// an unchecked context: (short)40000 gives -25536.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809361)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Send_Fax([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FaxNumber,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// The object result is marshaled as a VARIANT (UnmanagedType.Struct), so it arrives as
        /// whatever boxed value the variant held. Callers must test its runtime type before
        /// casting. Voice is an optional ref short with no declared default, so leaving it out
        /// sends 0.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809367)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object LocalVoice([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional] ref short Voice);

        /// <summary>
        /// Has the same signature as LocalVoice: a BSTR Msg in, an optional ref short Voice and a
        /// VARIANT result surfaced as object. An empty variant arrives in .NET as null, so casting
        /// the result without a null check can throw.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809368)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object VoiceOnTheNet([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional] ref short Voice);

        /// <summary>
        /// IP is in-only. Port is a ref int, so it can hold values up to 65535, which a short
        /// (maximum 32767) could not. Msg is a ref BSTR that may be replaced on return. Srv comes
        /// last and is optional, so omitting it sends 0, and the VARIANT result is boxed as object.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809375)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object WriteSocket([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string IP,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref int Port,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional] ref short Srv);

        /// <summary>
        /// Takes one BSTR by value and returns one BSTR. Nothing is passed by reference, so the
        /// caller's argument is never replaced, and the returned string is a separate managed
        /// object built from the returned BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809382)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string SendPassword([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Pass);

        /// <summary>
        /// VAddress is a short here, unlike the int VAddress of ReadCard and ReadLogCard, so an
        /// address above 32767 cannot be passed without wrapping; for example, (short)33000 becomes
        /// -32536. Srv is the only value that can come back.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809389)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadNumTransAux([System.Runtime.InteropServices.In] short VAddress,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv);

        /// <summary>
        /// Srv is a ref int here rather than the short used by most other members, so a short
        /// variable cannot be passed with ref and callers need an int local. VAddress is an int
        /// passed by value.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809390)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadLogCard([System.Runtime.InteropServices.In] int VAddress,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref int Srv);

        /// <summary>
        /// As in ReadLogCard, Srv is a ref int. Pwr is a required ref BSTR in the third position
        /// with no optional form, so every call must supply it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809391)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DeleteAllMemoryAux([System.Runtime.InteropServices.In] int VAddress,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref int Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes no parameters, and its result comes back as the return value, a signed 16-bit
        /// short, so no ref variables are involved.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809399)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short MaxSrv();

        /// <summary>
        /// Has the same parameterless, short-returning shape as MaxSrv and MaxEny. The three occupy
        /// different vtable slots, so their relative order in this declaration is what routes each
        /// name to its implementation.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809400)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short MaxPlc();

        /// <summary>
        /// Ind is in-only here, so nothing comes back through it, unlike the many members that take
        /// Ind by ref. Srv is a ref short and the result is an int.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809401)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int PlcType([System.Runtime.InteropServices.In] short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv);

        /// <summary>
        /// Address is an in-only BSTR, and Ind and Srv are required ref shorts. ShortDt, Value and
        /// Code are optional with no declared default, so omitting them sends false, null and null.
        /// The int result is the only output not returned through a ref.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809402)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int DT([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional] ref bool ShortDt,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Address is a short passed by value, unlike the BSTR Address of the surrounding members,
        /// and the result is a BSTR. Srv is a required ref short, while Value and Code are optional
        /// ref BSTRs sent as null when omitted.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809403)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string WK0([System.Runtime.InteropServices.In] short Address,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Takes a BSTR Address, Ind and Srv by ref, and returns a bool marshaled as a
        /// VARIANT_BOOL. It has no Value or Code parameters, so no string comes back from it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809406)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool PLC_IN([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv);

        /// <summary>
        /// Has exactly the same parameter list and bool result as PLC_IN. Because the shapes match,
        /// passing arguments meant for one to the other compiles silently, and the method name is
        /// the only guard.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809407)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool PLC_OUT([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv);

        /// <summary>
        /// Extends the PLC_IN list with optional Value and Code BSTRs passed by ref. A caller that
        /// wants their returned contents must pass variables rather than omit them, because omitted
        /// optionals are temporaries whose write-back is discarded.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809410)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool WR([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Has the same parameter list as WR but returns an int instead of a bool, so code moving
        /// between the two must change how it reads the result.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809411)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SV([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Takes a BSTR Address in, Ind and Srv by ref, and returns an int. It has no optional
        /// parameters, so all three arguments must be supplied.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809412)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int EV([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv);

        /// <summary>
        /// Mirrors WK0 without its Srv parameter: Address is a by-value short, and Value and Code
        /// are optional ref BSTRs. WK1(5) is therefore a complete call, because the constant 5
        /// converts implicitly to short.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809413)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string WK1([System.Runtime.InteropServices.In] short Address,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Takes a BSTR Address, Ind and Srv by ref, and returns a bool. This is the same list as
        /// PLC_IN, with no optional parameters.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809414)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool MX([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv);

        /// <summary>
        /// Adds optional Value and Code BSTRs to the MX list and so matches WR in full. When
        /// omitted, each is sent as a null BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809415)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool MY([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Address is a by-value short rather than a BSTR, followed by ref Ind and Srv and a bool
        /// result. A string address used with MX cannot be passed here unless it is first converted
        /// to a number within the short range.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809416)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool IH([System.Runtime.InteropServices.In] short Address,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv);

        /// <summary>
        /// Takes the IH list plus optional ref Value and Code BSTRs, in the same way that MY
        /// extends MX.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809417)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool OH([System.Runtime.InteropServices.In] short Address,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Takes a BSTR Address, ref Ind and Srv, and optional Value and Code, and returns a bool.
        /// This is the same list as WR, MY and WY.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809420)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool WL([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Has the same parameter list and int result as DT, including the optional ref bool
        /// ShortDt, which is sent as false (a zero VARIANT_BOOL) when omitted.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809421)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int LDT([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional] ref bool ShortDt,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Takes no Address. Ind is passed by value, Srv is a ref short, and Value and Code are
        /// optional ref BSTRs. The bool result crosses as a VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809422)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool K0([System.Runtime.InteropServices.In] short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Is K0 without the Srv parameter, just as WK1 drops Srv from WK0. Only Ind is required,
        /// so K1(i) is a complete call.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809423)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool K1([System.Runtime.InteropServices.In] short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Point is a required BSTR, Value and Code are optional ref BSTRs, and the result is a
        /// BSTR. There is no Ind or Srv, so the only outputs are the returned string and the two
        /// ref strings.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809439)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string DataPoint([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Point,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Takes a single BSTR and returns a BSTR, with nothing passed by reference, so the
        /// caller's Msg variable is never replaced.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809455)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string Send_Log([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg);

        /// <summary>
        /// Takes no parameters and returns a short, like MaxSrv and MaxPlc.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809463)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short MaxEny();

        /// <summary>
        /// Ind is passed by value and Srv by ref. Apart from Srv, the BSTR result is the only
        /// output.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809472)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string EnergyData([System.Runtime.InteropServices.In] short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv);

        /// <summary>
        /// Value is an in-only BSTR, Ind and Srv are ref shorts, and Code is an optional ref BSTR,
        /// with a BSTR result. Ind comes after Value here, whereas many members put Address or Ind
        /// first, so positional calls must follow this order.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809473)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string AuxEnergy([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Address is a short passed by value, Srv is a ref short, and the result is a short. A
        /// value returned here matches the short CPU_Address parameter that VirtualAddress and
        /// VirtualCpu_Address take, so it can be passed on without a cast.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809474)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short CPU_Address([System.Runtime.InteropServices.In] short Address,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv);

        /// <summary>
        /// Num_card is an in-only BSTR. level, Data and Ora are required ref BSTRs, and XData1 and
        /// XData2 are optional ones, so up to five strings can be replaced on return. The short
        /// result is separate from all of them.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809482)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short Local_card([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Num_card,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string level,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Ora,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string XData1,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string XData2);

        /// <summary>
        /// Num_Fascia is passed by value. Inizio and Fine are required ref BSTRs, Address and Svr
        /// are ref shorts, and Pwr is an optional ref BSTR sent as null when omitted. Set_Band has
        /// the same layout under different parameter names.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809483)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_Fasce([System.Runtime.InteropServices.In] short Num_Fascia,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Inizio,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Fine,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Address,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Svr,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Code is an in-only int, Srv is a ref short and Data is an optional ref BSTR. The method
        /// returns nothing, so all of its output travels through Srv and Data.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809491)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Busy([System.Runtime.InteropServices.In] int Code,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data);

        /// <summary>
        /// NameFile is an in-only BSTR and Srv is optional, so FrameCapture(name) is a complete
        /// call. The omitted Srv is sent as 0 and its write-back is discarded.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809492)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void FrameCapture([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string NameFile,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional] ref short Srv);

        /// <summary>
        /// TimeRecorder is a by-value short. NameFile is a required ref BSTR and may be replaced on
        /// return, unlike the in-only NameFile of FrameCapture. Srv is optional.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809493)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void VideoCapture([System.Runtime.InteropServices.In] short TimeRecorder,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string NameFile,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional] ref short Srv);

        /// <summary>
        /// Value is a by-value short, so it is confined to -32768 to 32767. Srv is optional and is
        /// sent as 0 when omitted.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809494)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetUpperLimit([System.Runtime.InteropServices.In] short Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional] ref short Srv);

        /// <summary>
        /// Has the same shape as SetUpperLimit. The interface itself enforces no relation between
        /// the two values, so any ordering between them is not checked on the managed side.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809495)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetLowerLimit([System.Runtime.InteropServices.In] short Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional] ref short Srv);

        /// <summary>
        /// Destination is an int passed by value, NameFile is a required ref BSTR and Srv is
        /// optional. This follows the VideoCapture layout, with an int first argument in place of
        /// the short.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809496)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MyVideo([System.Runtime.InteropServices.In] int Destination,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string NameFile,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional] ref short Srv);

        /// <summary>
        /// CPU_Address goes in as a short and the result is an int, the same width as the VAddress
        /// taken by ReadCard and Enabled_Card. Srv is the only ref parameter.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809502)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int VirtualAddress([System.Runtime.InteropServices.In] short CPU_Address,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv);

        /// <summary>
        /// Process is an int passed by value and Srv is a ref short. The result is a
        /// single-precision float; BufferCount is the only other member that returns float.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809507)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        float TaskTime([System.Runtime.InteropServices.In] int Process,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv);

        /// <summary>
        /// Takes a single BSTR Command and returns a BSTR, with nothing passed by reference.
        /// SysCnfAux and SysCnfPlc extend this pattern with an optional ref Value.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809508)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string SysCnf([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Command);

        /// <summary>
        /// Address is a short passed by value, Ind and Srv are ref shorts, and the result is a
        /// BSTR. MEV takes the same leading parameters.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809521)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string MSV([System.Runtime.InteropServices.In] short Address,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv);

        /// <summary>
        /// Takes the MSV parameters plus optional ref Value and Code. Omitting both gives exactly
        /// the MSV call shape, apart from the name.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809522)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string MEV([System.Runtime.InteropServices.In] short Address,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Ind is passed by value and Srv and Pwr by ref. Pwr is required here rather than
        /// optional, so every call must supply it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809530)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ResetInput([System.Runtime.InteropServices.In] short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// ValueLed is in-only, while ValueBuzzer, Ind, Srv and Pwr are all required refs. The
        /// first argument is therefore the only one the COM side cannot write back.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809538)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetLedPRX([System.Runtime.InteropServices.In] short ValueLed,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short ValueBuzzer,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Num_Inp is passed by value, and Ind, Srv and Pwr are required refs. ResetOneInputIO has
        /// the same list with MasterIO, SlaveIO and IS_Slave inserted before Ind.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809546)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ResetOneInput([System.Runtime.InteropServices.In] short Num_Inp,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Value is an in-only BSTR, TimeOFF, Ind and Srv are ref shorts, and Pwr is an optional
        /// ref BSTR. WriteDSPBackLight has exactly the same list.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809554)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteDSPBuzzer([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short TimeOFF,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Has the same five-parameter list as WriteDSPBuzzer, so both can be called with one set
        /// of variables, and only the name selects the vtable slot.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809555)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteDSPBackLight([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short TimeOFF,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Msg is in-only, and the eight shorts after it, from Num_Line through Srv, are all
        /// required refs in a fixed order; only Pwr may be omitted. Because all eight share one
        /// type, swapping two of them compiles without error, so their positional order must be
        /// checked by eye.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809556)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DSPWriteMsg([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Num_Line,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short LineMode,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short BuzzMode,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short BuzzTime,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short LedMode,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short LedTime,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// MsgL1 is in-only, while MsgL2 and MsgL3 are ref BSTRs. It drops the Num_Line of
        /// DSPWriteMsg and otherwise keeps the same sequence of ref shorts from LineMode to Srv,
        /// followed by the optional Pwr.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809557)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DSPWrite3Msg([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string MsgL1,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL2,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL3,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short LineMode,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short BuzzMode,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short BuzzTime,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short LedMode,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short LedTime,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Is DSPWrite3Msg with a fourth line, MsgL4, added as a ref BSTR before LineMode.
        /// Everything after it is unchanged, so turning a three-line call into a four-line one
        /// means inserting one argument in fourth position.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809558)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DSPWrite4Msg([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string MsgL1,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL2,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL3,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL4,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short LineMode,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short BuzzMode,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short BuzzTime,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short LedMode,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short LedTime,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind is passed by value, Srv by ref, and Pwr is optional. It returns nothing, so Srv and
        /// Pwr are its only outputs.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809559)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadDisplay([System.Runtime.InteropServices.In] short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Button is a by-value short, Ind and Srv are ref shorts, and Pwr is an optional ref BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809567)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ResetButtonDSP([System.Runtime.InteropServices.In] short Button,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Is SysCnf plus an optional ref Value. When Value is omitted it is sent as null, and the
        /// BSTR result is the only output.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809584)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string SysCnfAux([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Command,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Has the same shape as SysCnfAux, so a call built for one fits the other unchanged, and
        /// only the name separates them.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809585)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string SysCnfPlc([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Command,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Takes one in-only BSTR and returns nothing. With nothing passed by reference, it gives
        /// the caller no status back, except an exception on a failing HRESULT.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809586)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ProcessName([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);

        /// <summary>
        /// WordOut is a required ref BSTR rather than in-only, so the string passed may be replaced
        /// on return. Ind and Srv are ref shorts and Pwr is optional.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809594)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetAllOutput([System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string WordOut,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Code is an in-only int, and Ind and Srv are ref shorts. Value and Pwr are both optional
        /// ref BSTRs, with Value first, so passing Pwr positionally requires supplying Value too.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809595)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SubCode([System.Runtime.InteropServices.In] int Code,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Value is a by-value short, Ind and Srv are ref shorts, and Pwr is optional. This is the
        /// same four-slot layout as ResetButtonDSP.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809596)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadLogCassaforte([System.Runtime.InteropServices.In] short Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// CodeImp is passed by value. CardNum is a ref int, level a ref short, FlagControl,
        /// DateScad and HourScad ref BSTRs, and Timeframes a ref short, all required. Data1 and
        /// Data2 are optional ints sent as 0 when omitted, and the BSTR result is separate from all
        /// the ref outputs.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809618)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string WriteCard([System.Runtime.InteropServices.In] int CodeImp,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref int CardNum,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short level,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string FlagControl,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string DateScad,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string HourScad,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Timeframes,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional] ref int Data1,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional] ref int Data2);

        /// <summary>
        /// CodeA and LivA form the required pair, and CodeB and LivB form an optional second pair
        /// placed after the optional Pwr. To pass CodeB, a caller must either supply Pwr before it
        /// or use named arguments.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809627)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteValidCode([System.Runtime.InteropServices.In] int CodeA,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short LivA,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional] ref int CodeB,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional] ref short LivB);

        /// <summary>
        /// Address is in-only, value1 and value2 are required ref BSTRs, and Ind and Srv are ref
        /// shorts. Code and value3 through Value8 are optional. With every optional supplied the
        /// call takes twelve arguments, and the result is a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809638)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string MDT([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string value1,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string value2,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string value3,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value4,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value5,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value6,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value7,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value8);

        /// <summary>
        /// Value is an int passed by value, unlike the short Value of SetUpperLimit and
        /// SetLowerLimit. Ind and Srv are ref shorts and Pwr is optional.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809647)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetOutPrx([System.Runtime.InteropServices.In] int Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Has the same list and bool result as WR and WL: a BSTR Address, ref Ind and Srv, and
        /// optional Value and Code.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809662)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool WY([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Takes a BSTR and returns a byte, so the result is confined to 0 to 255. There is no Srv,
        /// so the return value is the only output.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809671)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte ByteDecode([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string CodeByte);

        /// <summary>
        /// Value is an in-only BSTR, Ind and Srv are ref shorts, and Pwr is optional, the same
        /// layout as WriteEnabledCnfDSP.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809680)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CommandScene([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind is passed by value and Srv by ref. Unlike WriteDimmer, it takes no password
        /// parameter.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809681)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadDimmer([System.Runtime.InteropServices.In] short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv);

        /// <summary>
        /// Register is passed by value. Value, Ind and Srv are ref shorts and Pwr is optional.
        /// Because Value is a short, a level held in a byte or an int must first be copied into a
        /// short variable before it can be passed with ref.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809682)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteDimmer([System.Runtime.InteropServices.In] short Register,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes no arguments and returns nothing, so the only failure a caller can see is an
        /// exception raised from a failing HRESULT.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809691)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void StartServer();

        /// <summary>
        /// Is parameterless and void, like StartServer. The declaration does not require either to
        /// be called before the other, or before ConnectSRV or ConnectWS.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809692)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void StartWorkstation();

        /// <summary>
        /// myName is an in-only BSTR and ISActive is a ref bool marshaled as a VARIANT_BOOL, so the
        /// variable passed may come back changed. The int result is separate from it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809693)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SerchApp([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string myName,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref bool ISActive);

        /// <summary>
        /// lForm is a ref object marshaled as an IDispatch pointer, so a managed argument is
        /// exposed to the component through a COM callable wrapper. The caller's reference may be
        /// replaced on return.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809719)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void LockMouse([System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object lForm);

        /// <summary>
        /// Is the parameterless, void counterpart to LockMouse. It takes no argument, so it does
        /// not name the lForm passed earlier.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809720)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void UnlockMouse();

        /// <summary>
        /// The parameter named Flag is a by-value short and is unrelated to the Flag type returned
        /// by HP_ReadIO and WordDecode. Srv is a ref short, Value is an optional ref BSTR, and the
        /// bool result crosses as a VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809737)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool Ext_Process_Flag([System.Runtime.InteropServices.In] short Flag,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Value is an in-only BSTR, Ind and Srv are ref shorts, and Pwr is optional.
        /// WriteDSPSetting has the same list, with the leading BSTR named Code.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809746)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteEnabledCnfDSP([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Has the same layout as WriteEnabledCnfDSP, with the leading BSTR called Code, so
        /// named-argument callers must write Code here and Value there.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809747)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteDSPSetting([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Code,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Cmd is an in-only BSTR and Id and Srv are ref shorts. Value is an optional ref BSTR that
        /// may be replaced on return.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809756)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MultimediaPlayer([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Cmd,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Id,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// key is a by-value short, and the four BSTRs after it are all required refs, with a BSTR
        /// result. There is no Srv, so the returned string and the four ref strings are the only
        /// outputs.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809758)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string IntSyswin([System.Runtime.InteropServices.In] short key,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string name1,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string name2,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string nameValue,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Ind is passed by value and Srv by ref, with a BSTR result. CounterIn2 and CounterIn3
        /// have the same shape.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809768)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string CounterIn1([System.Runtime.InteropServices.In] short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv);

        /// <summary>
        /// Has the same signature as CounterIn1 and CounterIn3. With three identical shapes, the
        /// numeric suffix in the name is all that selects the slot, so a wrong digit compiles
        /// without complaint.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809769)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string CounterIn2([System.Runtime.InteropServices.In] short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv);

        /// <summary>
        /// Is the third of the identical CounterIn members. ReadCounter takes the same two
        /// arguments but returns nothing.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809770)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string CounterIn3([System.Runtime.InteropServices.In] short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv);

        /// <summary>
        /// Ind is passed by value and Srv by ref, and the method returns nothing, so Srv is the
        /// only value that can come back.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809771)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadCounter([System.Runtime.InteropServices.In] short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv);

        /// <summary>
        /// Takes no parameters and returns a BSTR, which each call surfaces as a new managed
        /// string.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809772)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ObjVersion();

        /// <summary>
        /// Adds a ref short NumReg after Address to the list that DT takes, and drops ShortDt.
        /// Value carries a default through DefaultParameterValue, while Code has none, so an
        /// omitted Code is sent as null.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809787)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int DTHP([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short NumReg,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue(""),System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Address is a by-value short, and Ind and Srv are ref shorts. The result is of type Flag,
        /// a return type shared only with WordDecode.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809788)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        Flag HP_ReadIO([System.Runtime.InteropServices.In] short Address,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv);

        /// <summary>
        /// Registry is in-only, and Root, key, Section and nameValue are required ref BSTRs. Value
        /// is optional and declares a default of "*" through DefaultParameterValue, so a call that
        /// leaves it out sends "*". The result is a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809798)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string XML([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Registry,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Root,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string key,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Section,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string nameValue,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue("*"),System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Buffer is an int passed by value, Ind and Srv are ref shorts, and the result is a float,
        /// the same return type as TaskTime.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809817)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        float BufferCount([System.Runtime.InteropServices.In] int Buffer,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv);

        /// <summary>
        /// Pause has a C# default of 10, so CallFilter() sends 10 and CallFilter(0) sends 0. The
        /// default is baked in by the caller's compiler, so changing it here affects only code
        /// recompiled against this declaration.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809819)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CallFilter([System.Runtime.InteropServices.In] int Pause=10);

        /// <summary>
        /// Index is a by-value short, separate from the ref Ind that follows. Srv is a ref short
        /// and Pwr is optional.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809830)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadDaikinMode([System.Runtime.InteropServices.In] short Index,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Command is an int passed by value, and Value is a required ref BSTR that may come back
        /// replaced. Ind and Srv are ref shorts, and unlike HP_WriteConfiguration there is no Pwr.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809841)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HP_ReadConfiguration([System.Runtime.InteropServices.In] int Command,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv);

        /// <summary>
        /// Has the same first four parameters as HP_ReadConfiguration plus a required ref Pwr, so a
        /// read call cannot be turned into a write just by renaming it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809842)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HP_WriteConfiguration([System.Runtime.InteropServices.In] int Command,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// DayWeek is passed by value, and Master, Node, Ind and Srv are ref shorts, all required.
        /// There is no Pwr.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809843)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HP_ReadChrono([System.Runtime.InteropServices.In] short DayWeek,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Master,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Node,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv);

        /// <summary>
        /// Master is passed by value, followed by thirteen required ref shorts from Node to Srv and
        /// a required ref Pwr, fifteen parameters in all. Hour1 to Hour8 sit between Group and
        /// DayWeek, so one shifted argument silently moves every later value.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809844)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HP_WriteChrono([System.Runtime.InteropServices.In] short Master,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Node,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Group,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Hour1,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Hour2,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Hour3,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Hour4,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Hour5,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Hour6,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Hour7,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Hour8,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short DayWeek,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Num_Inp is passed by value. MasterIO and SlaveIO are ref shorts, IS_Slave is a ref bool
        /// marshaled as a VARIANT_BOOL, and Ind, Srv and a required Pwr follow. This is the
        /// ResetOneInput list with the three IO parameters inserted.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809845)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ResetOneInputIO([System.Runtime.InteropServices.In] short Num_Inp,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short MasterIO,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short SlaveIO,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref bool IS_Slave,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Mode is a by-value byte. Channel, Value, Delay1, Delay2, Ind and Srv are required ref
        /// shorts. Attended is an optional ref bool sent as false when omitted, and Pwr is an
        /// optional BSTR with a declared default.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809856)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DMX_SetValue([System.Runtime.InteropServices.In] byte Mode,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Channel,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Delay1,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Delay2,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional] ref bool Attended,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue(""),System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Mode is a by-value byte, and Channel, Ind and Srv are ref shorts. There is no password
        /// parameter.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809857)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DMX_ReadValue([System.Runtime.InteropServices.In] byte Mode,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Channel,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv);

        /// <summary>
        /// Has the same list as DMX_ReadValue, so the same variables serve both calls.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809858)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DMX_ReadDefaultValue([System.Runtime.InteropServices.In] byte Mode,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Channel,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv);

        /// <summary>
        /// Value is a ref byte here, unlike the ref short Value of DMX_SetValue, so a short
        /// variable cannot be passed with ref and the value is limited to 0 to 255. Pwr is optional
        /// with a declared default.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809859)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DMX_WriteDefaultValue([System.Runtime.InteropServices.In] byte Mode,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Channel,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref byte Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue(""),System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind is passed by value and Srv by ref. Pwr is optional and has a declared default.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809860)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DMX_Reset([System.Runtime.InteropServices.In] short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue(""),System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// XC_Code is an int passed by value and Data is a required ref BSTR. Ind is a ref int
        /// rather than a short, so a short variable cannot be passed with ref. Srv is a ref short
        /// and Pwr is optional with a declared default.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809871)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteValue([System.Runtime.InteropServices.In] int XC_Code,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref int Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue(""),System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Has the same list as WriteValue, including the int Ind, so one set of variables serves
        /// both calls.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809872)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadValue([System.Runtime.InteropServices.In] int XC_Code,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref int Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue(""),System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes an int by value and returns a Flag, the same result type as HP_ReadIO. Nothing is
        /// passed by reference.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809873)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        Flag WordDecode([System.Runtime.InteropServices.In] int WordValue);

        /// <summary>
        /// NPhone is in-only. Activity is a ref short, VAddress a ref int and Svr a ref short.
        /// Master is optional with a declared default of 5, so omitting it sends 5, while Pwr is
        /// optional with no default and is sent as null.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809884)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Enabled_Phone([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Activity,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref int VAddress,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Svr,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue((short)5)] ref short Master,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind is an int passed by value and Srv is a ref short. Pwr is optional with a declared
        /// default, and MasterHP is an optional ref bool sent as false when omitted. MasterHP is a
        /// bool here but a short in CheckPhone, ReadPhone and DeleteAllPhone.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809885)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DeleteGsmLog([System.Runtime.InteropServices.In] int Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue(""),System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional] ref bool MasterHP);

        /// <summary>
        /// Takes the DeleteGsmLog list plus NumLog, an optional ref int whose declared default is
        /// 65535, a value a short (maximum 32767) could not hold. Omitting NumLog sends 65535.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809886)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadGsmLog([System.Runtime.InteropServices.In] int Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue(""),System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional] ref bool MasterHP,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue((int)65535)] ref int NumLog);

        /// <summary>
        /// NPhone is in-only, Ind is a ref int and Srv is a ref short. MasterHP is an optional ref
        /// short with a declared default of 0.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809887)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CheckPhone([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref int Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue((short)0)] ref short MasterHP);

        /// <summary>
        /// Ind is an int passed by value here, unlike the ref int Ind of CheckPhone. Srv is a ref
        /// short, and MasterHP is optional with a declared default of 0.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809888)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadPhone([System.Runtime.InteropServices.In] int Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue((short)0)] ref short MasterHP);

        /// <summary>
        /// Has the same list as ReadPhone: an int Ind by value, a ref short Srv and an optional
        /// MasterHP that defaults to 0.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809889)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DeleteAllPhone([System.Runtime.InteropServices.In] int Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue((short)0)] ref short MasterHP);

        /// <summary>
        /// NameFile is in-only. MyMonth is an optional ref byte sent as 0 when omitted, and MyYear
        /// and RootData are optional ref BSTRs sent as null. The method returns nothing.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809890)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Log_Show([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string NameFile,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional] ref System.Byte MyMonth,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MyYear,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string RootData);

        /// <summary>
        /// Is Send_SMS with a ref short Ind inserted before Srv. As in Send_SMS, Pwr is required,
        /// so it is the fifth mandatory argument here.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809898)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Send_SMS_HP([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string PhoneNumber,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes an int and returns an int, with nothing passed by reference. IntegertoWord has the
        /// same shape, so only the name tells the two apart.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809909)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int WordToInteger([System.Runtime.InteropServices.In] int Valore);

        /// <summary>
        /// Has the same int-to-int signature as WordToInteger. The lowercase t in the name must be
        /// matched exactly, because C# member names are case-sensitive.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809910)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int IntegertoWord([System.Runtime.InteropServices.In] int Value);

        /// <summary>
        /// Is Enabled_Phone with a ref short TimeFrame inserted after Activity. Master again
        /// defaults to 5 and Pwr is sent as null when omitted, so argument lists written for
        /// Enabled_Phone need one extra argument in third position.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809921)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Enabled_PhonePass([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Activity,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short TimeFrame,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref int VAddress,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Svr,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue((short)5)] ref short Master,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// NBand is passed by value, Ind is a ref int and Srv is a ref short. Pwr is optional with
        /// a declared default.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809932)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Read_Band([System.Runtime.InteropServices.In] short NBand,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref int Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue(""),System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Has the same layout as Set_Fasce: NBand by value, StartHour and StopHour as ref BSTRs,
        /// Address and Svr as ref shorts, and Pwr optional with no declared default.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809933)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_Band([System.Runtime.InteropServices.In] short NBand,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StartHour,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StopHour,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Address,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Svr,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Master is passed by value. Line, Ballast, Value, Ind and Srv are ref shorts, and Pwr is
        /// optional with a declared default. DALI_OnOff_Group has the same list, with Group in
        /// place of Ballast.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809944)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DALI_OnOff_Ballast([System.Runtime.InteropServices.In] short Master,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Line,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ballast,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue(""),System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Matches DALI_OnOff_Ballast slot for slot, so passing a group number to the ballast
        /// variant, or the reverse, compiles unnoticed.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809945)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DALI_OnOff_Group([System.Runtime.InteropServices.In] short Master,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Line,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Group,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue(""),System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// level and Fade are ref bytes, so each holds 0 to 255 and byte variables are needed to
        /// pass them with ref. Otherwise the list follows DALI_OnOff_Ballast, with level and Fade
        /// in place of Value.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809946)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Ballast([System.Runtime.InteropServices.In] short Master,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Line,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ballast,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref System.Byte level,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref System.Byte Fade,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue(""),System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Is DALI_Dimmer_Ballast with Group in place of Ballast. The byte level and Fade carry the
        /// same 0 to 255 range.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809947)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Group([System.Runtime.InteropServices.In] short Master,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Line,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Group,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref System.Byte level,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref System.Byte Fade,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue(""),System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// SceneL1 and SceneL2 are passed as ref System.Array, so the compiler does not check their
        /// element type or length. Ind and Srv are ref shorts, and Pwr is optional with a declared
        /// default.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809948)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DALI_Go_To_Scene([System.Runtime.InteropServices.In] short Master,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref System.Array SceneL1,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref System.Array SceneL2,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue(""),System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind is passed by value and Srv by ref, the same pair that Status and ReadCounter take.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809949)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HP_ReadStatusDALI([System.Runtime.InteropServices.In] short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv);

        /// <summary>
        /// Every parameter is ref: Master and Node are shorts, PacWrite is a bool, Cmd is an int
        /// and subCmd is a BSTR, and the result is a BSTR. SendFillPacked takes Cmd as a short, so
        /// one Cmd variable cannot be passed with ref to both.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809968)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string FillPacket([System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Master,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Node,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref bool PacWrite,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref int Cmd,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string subCmd);

        /// <summary>
        /// Master is passed by value. Zone is a ref short, Value a ref int, and Ind and Srv ref
        /// shorts. Pwr is optional with a declared default.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809979)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_Digital_AV([System.Runtime.InteropServices.In] short Master,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Zone,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref int Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue(""),System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Master is passed by value, and Zone, Ind and Srv by ref. There is no Value and no Pwr.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809980)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Read_Digital_AV([System.Runtime.InteropServices.In] short Master,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Zone,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv);

        /// <summary>
        /// Is Set_Digital_AV with a ref short Command inserted after Zone. Value remains a ref int.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809981)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_Analog_AV([System.Runtime.InteropServices.In] short Master,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Zone,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Command,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref int Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue(""),System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Is Read_Digital_AV with a ref short Command inserted after Zone.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809982)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Read_Analog_AV([System.Runtime.InteropServices.In] short Master,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Zone,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Command,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv);

        /// <summary>
        /// Master is passed by value, and Scenery, Ind and Srv are ref shorts. Pwr is optional with
        /// a declared default.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809983)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_Scenery_AV([System.Runtime.InteropServices.In] short Master,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Scenery,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue(""),System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// IR_Command is a ref System.Array, so the compiler does not check its element type. Ind
        /// and Srv are ref shorts, followed by an optional Pwr with a declared default.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809984)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void IR_Command_AV([System.Runtime.InteropServices.In] short Master,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref System.Array IR_Command,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue(""),System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Master is passed by value and Ind and Srv by ref. Pwr is optional with a declared
        /// default.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809995)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Reset_AV([System.Runtime.InteropServices.In] short Master,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue(""),System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Is VirtualAddress with Master and Node added as ref shorts between CPU_Address and Srv.
        /// The result is still an int.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610810011)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int VirtualCpu_Address([System.Runtime.InteropServices.In] short CPU_Address,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Master,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Node,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv);

        /// <summary>
        /// Value is an in-only optional BSTR with a declared default, and Code is an optional ref
        /// BSTR with none, so StandbySvr() is a valid call. The bool result crosses as a
        /// VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610810014)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool StandbySvr([System.Runtime.InteropServices.In,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue(""),System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Ind is passed by value and Srv by ref, and the method returns nothing, so Srv is its
        /// only output.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610810025)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Status([System.Runtime.InteropServices.In] short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv);

        /// <summary>
        /// Register is an int passed by value. Bit is a ref byte limited to 0 to 255, Value is a
        /// ref bool sent as a VARIANT_BOOL, and Ind and Srv are ref shorts. Code is an optional ref
        /// BSTR, and the result is an int.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610810041)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int WriteBit([System.Runtime.InteropServices.In] int Register,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref System.Byte Bit,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref bool Value,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Master is passed by value. Node, Ind, Srv and Cmd are ref shorts, subCmd is a ref BSTR
        /// and SendWrite is a ref bool, all required. Pwr is optional and declares a non-empty
        /// default string, so omitting it sends that string rather than null.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610810055)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SendFillPacked([System.Runtime.InteropServices.In] short Master,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Node,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Cmd,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string subCmd,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref bool SendWrite,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue("PASSWORD_PLACEHOLDER"),System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Master is passed by value, and Node, Ind and Srv are ref shorts. Pwr is optional with a
        /// declared default.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610810066)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SendEnabled([System.Runtime.InteropServices.In] short Master,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Node,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue(""),System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Address is in-only, and Subject, Msg and Srv are required refs. Attachment is optional
        /// with a declared default, while Pwr is optional with none, so an omitted Pwr is sent as
        /// null.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610810084)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Service_Email([System.Runtime.InteropServices.In,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Subject,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue(""),System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Attachment,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Master is passed by value, and NBand, Ind and Srv are ref shorts. Pwr is optional with a
        /// declared default.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610810095)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Read_BandPhonePass([System.Runtime.InteropServices.In] short Master,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short NBand,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue(""),System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Master is passed by value. NBand is a ref short, StartHour, StartMinute, StopHour and
        /// StopMinute are ref BSTRs, Ind and Srv are ref shorts, and Pwr is optional. The minutes
        /// are separate strings here, whereas Set_Band takes only StartHour and StopHour.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610810096)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_BandPhonePass([System.Runtime.InteropServices.In] short Master,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short NBand,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StartHour,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StartMinute,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StopHour,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StopMinute,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Ind,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out] ref short Srv,[System.Runtime.InteropServices.In,System.Runtime.InteropServices.Out,System.Runtime.InteropServices.Optional,System.Runtime.InteropServices.DefaultParameterValue(""),System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    }
}
