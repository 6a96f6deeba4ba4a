/*
 * Binds managed callers to an external COM automation object. No member has a managed body, so
 * every call leaves the runtime and is carried out by the COM server that implements this
 * interface's GUID. Results come back through return values and through by-reference parameters
 * that are marshaled in both directions. Many methods follow one layout: by-value inputs first,
 * then in-out shorts such as Ind and Srv, then optional in-out BSTR trailers such as Pwr, Value or
 * Code. Strings cross as BSTR, bool as VARIANT_BOOL, object results as VARIANT and System.Array as
 * SAFEARRAY. Member order, signatures and DispIds must stay in step with the server's type
 * information.
 */
namespace Drive_Solririo {
    using Drive_Xcomm;
    
    
    /// <summary>
    /// ComImport means the interface is defined outside managed code. An instance can only be had
    /// by casting a COM object's runtime callable wrapper, and the Guid is the interface ID used in
    /// QueryInterface; if the server does not answer to it, the cast throws InvalidCastException.
    /// With no InterfaceType attribute the interface is treated as dual, so early-bound calls go
    /// through vtable slots in declaration order, and inserting, removing or reordering members
    /// shifts every later slot. The short passed to TypeLibType is a TypeLibTypeFlags bit mask.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.TypeLibType(((short)(16)))]
    [System.Runtime.InteropServices.Guid("E8E74CB4-745C-4DCD-86D9-78EB3FC1123B")]
    public interface SolriRio___v11 {
        
        /// <summary>
        /// Read-write boolean property. Over IDispatch a property get and a property put share one
        /// DispId and are told apart by the invocation kind, so both accessor attributes carry the
        /// property's own number and must change together with it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027072)]
        bool DisabledServer {
            // The getter's result arrives as a two-byte VARIANT_BOOL, the default COM marshaling
            // for bool, and is converted to a managed bool before the caller sees it.
            [System.Runtime.InteropServices.DispId(1745027072)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // The param target on In applies to the setter's implicit value parameter, so the new
            // state travels only toward the server and nothing is written back into the caller's
            // expression.
            [System.Runtime.InteropServices.DispId(1745027072)]
            [param: System.Runtime.InteropServices.In()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// NCard is the only by-value input. Activity, VAddress and Svr are required in-out values,
        /// so callers pass variables and read them after the call for whatever the server wrote
        /// back. Pwr and Delay are optional in-out trailers. Because this is a COM import
        /// interface, C# lets callers drop those two and write the others without the ref keyword;
        /// the compiler then passes temporaries whose returned values are discarded.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809350)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Enabled_Card([System.Runtime.InteropServices.In()] int NCard, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Activity, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int VAddress, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Svr, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref short Delay);
        
        /// <summary>
        /// VAddress is a 32-bit int passed by value, Svr a 16-bit in-out value, and Pwr an optional
        /// in-out BSTR. There is no return value, so anything the call reports to the caller comes
        /// back only through Svr or Pwr.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809351)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadCard([System.Runtime.InteropServices.In()] int VAddress, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Svr, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes no arguments and returns a VARIANT_BOOL converted to bool. Like every member here,
        /// a failing HRESULT from the server surfaces as a COMException and not as a false result,
        /// so callers that need to survive a server failure must catch the exception as well as
        /// test the returned flag.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809352)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ConnectSRV();
        
        /// <summary>
        /// Same shape as ConnectSRV: no arguments and a bool result. It has its own DispId and the
        /// next vtable slot, so moving either declaration would swap which server routine each name
        /// reaches on early-bound calls.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809353)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ConnectWS();
        
        /// <summary>
        /// PhoneNumber is input only. Msg, Srv and Pwr are all required in-out parameters, so Pwr
        /// has to be supplied here, unlike the optional Pwr on many later members. Each string goes
        /// out as a BSTR, and any BSTR the server writes back becomes a new managed string in the
        /// caller's variable.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809359)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Send_SMS([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string PhoneNumber, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Address is a plain input BSTR, and Msg, Srv and Pwr follow the same required in-out
        /// layout as Send_SMS. A caller switching between the two only changes the first argument,
        /// but nothing ties the signatures together, so a change to one does not carry to the
        /// other.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809360)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Send_E_Mail([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// The third member with the Send_SMS layout. FaxNumber is passed by value as a BSTR, so
        /// the server cannot alter the caller's string, while Msg, Srv and Pwr can be rewritten.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809361)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Send_Fax([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FaxNumber, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// The object result is marshaled from a VARIANT (UnmanagedType.Struct). The caller gets
        /// whatever boxed type the server places in it, or null for an empty VARIANT, and must test
        /// the runtime type before casting. Voice is an optional in-out short that callers may
        /// omit.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809367)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object LocalVoice([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref short Voice);
        
        /// <summary>
        /// Mirrors LocalVoice exactly: a by-value Msg, an optional in-out Voice and a VARIANT
        /// result. Only the DispId and vtable slot differ, so the two must not be swapped in
        /// declaration order.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809368)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object VoiceOnTheNet([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref short Voice);
        
        /// <summary>
        /// IP goes in as a by-value BSTR. Port is a 32-bit in-out int and Msg an in-out BSTR, so
        /// the server can rewrite both. Srv is optional here, unlike its required position in most
        /// members. The result is a VARIANT marshaled to object, so callers may receive null.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809375)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object WriteSocket([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string IP, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int Port, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref short Srv);
        
        /// <summary>
        /// One BSTR in and one BSTR out. The returned text is a fresh managed string built from the
        /// server's BSTR, and a null BSTR comes back as null, so callers should not assume a
        /// non-null result.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809382)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string SendPassword([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Pass);
        
        /// <summary>
        /// VAddress is a 16-bit short here, while ReadCard, ReadLogCard and DeleteAllMemoryAux take
        /// VAddress as a 32-bit int. A caller holding an int must cast, and under unchecked
        /// conversion values outside -32768..32767 wrap; for example, 40000 becomes 40000 - 65536 =
        /// -25536.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809389)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadNumTransAux([System.Runtime.InteropServices.In()] short VAddress, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Srv is a 32-bit int in-out parameter here, while most other members use a 16-bit short
        /// for Srv. A ref argument must match its type exactly, so a short variable does not
        /// compile and the caller needs an int local.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809390)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadLogCard([System.Runtime.InteropServices.In()] int VAddress, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int Srv);
        
        /// <summary>
        /// Uses the same int VAddress and int Srv as ReadLogCard, plus a required in-out Pwr BSTR.
        /// Because Pwr is not optional on this member, callers cannot omit it the way they can on
        /// ReadCard.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809391)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DeleteAllMemoryAux([System.Runtime.InteropServices.In()] int VAddress, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes no arguments and returns a 16-bit short. With no inputs, the result can depend
        /// only on state held by the COM object. A failing HRESULT arrives as an exception and not
        /// as a sentinel value.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809399)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short MaxSrv();
        
        /// <summary>
        /// Same parameterless, short-returning shape as MaxSrv, in the adjacent vtable slot.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809400)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short MaxPlc();
        
        /// <summary>
        /// Ind is a 16-bit input passed by value and Srv an in-out short. The result is a 32-bit
        /// int, wider than either argument.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809401)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int PlcType([System.Runtime.InteropServices.In()] short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Address is an input BSTR, and Ind and Srv are required in-out shorts. ShortDt is an
        /// optional in-out VARIANT_BOOL, and Value and Code are optional in-out BSTRs. The int
        /// result comes back separately from all of these, so callers that omit the trailers still
        /// receive it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809402)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int DT([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref bool ShortDt, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address is a by-value short here, not a BSTR as on many address-taking members. Srv is
        /// required; Value and Code are optional in-out BSTRs. The BSTR result may come back as
        /// null.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809403)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string WK0([System.Runtime.InteropServices.In()] short Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address is an input BSTR, and Ind and Srv are required in-out shorts. The bool result is
        /// marshaled from VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809406)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool PLC_IN([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Identical signature to PLC_IN. Only the DispId and vtable slot tell the two apart, so
        /// neither may be reordered relative to the other.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809407)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool PLC_OUT([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Parameter list matches the one above minus ShortDt: Address in, Ind and Srv in-out, and
        /// optional in-out Value and Code. It returns bool, not int.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809410)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool WR([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Same parameter list as WR, but with a 32-bit int result instead of bool, so the two are
        /// not interchangeable at call sites that use the return value.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809411)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SV([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Takes only Address (BSTR, by value) plus required in-out Ind and Srv; there are no
        /// optional trailers. It returns a 32-bit int.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809412)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int EV([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Address is a by-value short. Value and Code are the only other parameters, both
        /// optional, so this member can be called with a single argument. There is no Srv here,
        /// unlike WK0.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809413)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string WK1([System.Runtime.InteropServices.In()] short Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address BSTR in, with required in-out Ind and Srv and a bool result; there are no
        /// optional parameters.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809414)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool MX([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Same first three parameters as MX, followed by optional in-out Value and Code BSTRs, and
        /// it also returns bool.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809415)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool MY([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address is a by-value short, not a BSTR. Ind and Srv are required in-out shorts, and the
        /// result is bool.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809416)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool IH([System.Runtime.InteropServices.In()] short Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Same short Address, Ind and Srv as IH, plus optional in-out Value and Code BSTRs, and it
        /// returns bool.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809417)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool OH([System.Runtime.InteropServices.In()] short Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Signature identical to WR: BSTR Address, in-out Ind and Srv, optional Value and Code,
        /// and a bool result.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809420)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool WL([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Signature identical to DT, including the optional in-out ShortDt flag, and it returns a
        /// 32-bit int.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809421)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int LDT([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref bool ShortDt, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Ind is a by-value short, Srv a required in-out short, and Value and Code optional in-out
        /// BSTRs. It returns bool.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809422)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool K0([System.Runtime.InteropServices.In()] short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Same as K0 without Srv: only the by-value Ind plus optional Value and Code, so a
        /// one-argument call is possible.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809423)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool K1([System.Runtime.InteropServices.In()] short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Point goes in as a by-value BSTR, and Value and Code are optional in-out BSTRs. The BSTR
        /// result can be null, so callers should check before using string members on it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809439)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string DataPoint([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Point, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// A single input BSTR and a BSTR result, with no by-reference parameters, so the call
        /// cannot change any of the caller's variables.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809455)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string Send_Log([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg);
        
        /// <summary>
        /// Parameterless and short-returning, like MaxSrv and MaxPlc, in its own vtable slot.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809463)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short MaxEny();
        
        /// <summary>
        /// Ind is a by-value short and Srv an in-out short. The result is a BSTR that may be null.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809472)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string EnergyData([System.Runtime.InteropServices.In()] short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Value is the first parameter and is input-only here. Ind and Srv are required in-out
        /// shorts and Code is an optional in-out BSTR. The result is a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809473)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string AuxEnergy([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address is a by-value short, Srv an in-out short, and the result is a short.
        /// VirtualAddress further down takes a short parameter named CPU_Address and returns an
        /// int, so the two differ in result width.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809474)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short CPU_Address([System.Runtime.InteropServices.In()] short Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Num_card is input-only. level, Data and Ora are required in-out BSTRs, so the caller
        /// must supply variables for all three even when it only reads them. XData1 and XData2 are
        /// optional in-out BSTRs, and the result is a 16-bit short.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809482)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short Local_card([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Num_card, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string level, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Ora, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string XData1, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string XData2);
        
        /// <summary>
        /// Num_Fascia is a by-value short. Inizio and Fine are required in-out BSTRs, Address and
        /// Svr are in-out shorts, and Pwr is optional. The layout matches Set_Band further down
        /// with different parameter names.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809483)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_Fasce([System.Runtime.InteropServices.In()] short Num_Fascia, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Inizio, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Fine, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Svr, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Code is a 32-bit int passed by value, Srv an in-out short, and Data an optional in-out
        /// BSTR. There is no return value.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809491)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Busy([System.Runtime.InteropServices.In()] int Code, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data);
        
        /// <summary>
        /// NameFile is a by-value BSTR, so the server cannot replace the caller's string. Srv is
        /// optional here, so the call can be made with the file name alone.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809492)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void FrameCapture([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string NameFile, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref short Srv);
        
        /// <summary>
        /// TimeRecorder is a by-value short. NameFile is in-out here, unlike FrameCapture, so the
        /// caller's string variable can come back changed. Srv is optional.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809493)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void VideoCapture([System.Runtime.InteropServices.In()] short TimeRecorder, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string NameFile, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref short Srv);
        
        /// <summary>
        /// Value is a by-value short in the range -32768..32767, and Srv is an optional in-out
        /// short. There are no other parameters.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809494)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetUpperLimit([System.Runtime.InteropServices.In()] short Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref short Srv);
        
        /// <summary>
        /// Same shape as SetUpperLimit: a by-value short Value and an optional Srv, in the next
        /// vtable slot.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809495)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetLowerLimit([System.Runtime.InteropServices.In()] short Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref short Srv);
        
        /// <summary>
        /// Destination is a 32-bit int passed by value. NameFile is an in-out BSTR and Srv an
        /// optional in-out short.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809496)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MyVideo([System.Runtime.InteropServices.In()] int Destination, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string NameFile, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref short Srv);
        
        /// <summary>
        /// CPU_Address is a by-value short and Srv an in-out short. The result is a 32-bit int, so
        /// it can hold values a short cannot.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809502)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int VirtualAddress([System.Runtime.InteropServices.In()] short CPU_Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Process is a 32-bit int input and Srv an in-out short. The result is a single-precision
        /// float, so callers comparing it should allow for rounding, not test exact equality.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809507)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        float TaskTime([System.Runtime.InteropServices.In()] int Process, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Command goes in as a BSTR and a BSTR comes back, with no by-reference parameters.
        /// SysCnfAux and SysCnfPlc further down add an optional in-out Value.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809508)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string SysCnf([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Command);
        
        /// <summary>
        /// Address is a by-value short, and Ind and Srv are required in-out shorts. It returns a
        /// BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809521)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string MSV([System.Runtime.InteropServices.In()] short Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Same first three parameters as MSV, followed by optional in-out Value and Code BSTRs,
        /// with a BSTR result.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809522)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string MEV([System.Runtime.InteropServices.In()] short Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Ind is a by-value short here. Srv and Pwr are required in-out parameters, so Pwr cannot
        /// be omitted on this member.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809530)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ResetInput([System.Runtime.InteropServices.In()] short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// ValueLed is the only by-value input. ValueBuzzer, Ind and Srv are in-out shorts and Pwr
        /// a required in-out BSTR. All three shorts share a type, so swapping two of them still
        /// compiles.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809538)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetLedPRX([System.Runtime.InteropServices.In()] short ValueLed, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short ValueBuzzer, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Num_Inp is the by-value input. Ind is in-out here, while ResetInput takes Ind by value,
        /// so a call site moved between the two must change how Ind is passed. Pwr is required.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809546)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ResetOneInput([System.Runtime.InteropServices.In()] short Num_Inp, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Value is a by-value BSTR. TimeOFF, Ind and Srv are required in-out shorts, and Pwr is
        /// optional.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809554)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteDSPBuzzer([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short TimeOFF, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same parameter layout as WriteDSPBuzzer: BSTR Value, then in-out TimeOFF, Ind and Srv,
        /// then an optional Pwr.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809555)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteDSPBackLight([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short TimeOFF, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Msg is a by-value BSTR followed by eight in-out shorts in a fixed order: Num_Line,
        /// LineMode, BuzzMode, BuzzTime, LedMode, LedTime, Ind, Srv. Since all eight are shorts,
        /// transposing two arguments compiles without warning, so positional calls must follow this
        /// order exactly. Pwr is optional.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809556)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DSPWriteMsg([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Num_Line, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short LineMode, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short BuzzMode, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short BuzzTime, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short LedMode, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short LedTime, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// MsgL1 is by value while MsgL2 and MsgL3 are in-out BSTRs. The same five mode and time
        /// shorts as DSPWriteMsg follow, without Num_Line, then Ind, Srv and an optional Pwr.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809557)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DSPWrite3Msg([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string MsgL1, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL2, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL3, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short LineMode, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short BuzzMode, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short BuzzTime, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short LedMode, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short LedTime, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Four message lines: MsgL1 by value, MsgL2 to MsgL4 in-out. The shorts and optional Pwr
        /// then follow the DSPWrite3Msg order.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809558)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DSPWrite4Msg([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string MsgL1, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL2, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL3, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL4, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short LineMode, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short BuzzMode, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short BuzzTime, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short LedMode, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short LedTime, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is a by-value short, Srv an in-out short, and Pwr an optional in-out BSTR. There is
        /// no return value.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809559)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadDisplay([System.Runtime.InteropServices.In()] short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Button is a by-value short, Ind and Srv are in-out shorts, and Pwr is optional.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809567)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ResetButtonDSP([System.Runtime.InteropServices.In()] short Button, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Command is input-only and Value an optional in-out BSTR. It returns a BSTR, so it can be
        /// called with Command alone, like SysCnf.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809584)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string SysCnfAux([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Command, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Same signature as SysCnfAux: BSTR Command, an optional in-out Value and a BSTR result,
        /// under its own DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809585)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string SysCnfPlc([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Command, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Takes one input BSTR and returns nothing. Apart from an exception on a failing HRESULT,
        /// the caller gets no feedback from this call.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809586)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ProcessName([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);
        
        /// <summary>
        /// WordOut is the first parameter and is an in-out BSTR, not a by-value input, so the
        /// caller's string variable may be replaced. Ind and Srv are in-out shorts and Pwr is
        /// optional.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809594)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetAllOutput([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string WordOut, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Code is a 32-bit int by value. Ind and Srv are in-out shorts, and Value and Pwr are
        /// optional in-out BSTRs in that order.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809595)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SubCode([System.Runtime.InteropServices.In()] int Code, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Value is a by-value short, Ind and Srv are in-out shorts, and Pwr is optional. There is
        /// no return value.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809596)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadLogCassaforte([System.Runtime.InteropServices.In()] short Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// CodeImp is the only by-value input. CardNum is an in-out int and level an in-out short.
        /// FlagControl, DateScad and HourScad are in-out BSTRs whose text format is set by the
        /// server. Timeframes is an in-out short, and Data1 and Data2 are optional in-out ints. The
        /// result is a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809618)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string WriteCard([System.Runtime.InteropServices.In()] int CodeImp, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CardNum, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short level, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string FlagControl, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string DateScad, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string HourScad, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Timeframes, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref int Data1, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref int Data2);
        
        /// <summary>
        /// CodeA is a by-value int, and LivA, Ind and Srv are in-out shorts. The optional Pwr comes
        /// before the optional CodeB and LivB, so a positional call that passes CodeB must also
        /// pass Pwr; named arguments avoid that.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809627)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteValidCode([System.Runtime.InteropServices.In()] int CodeA, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short LivA, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref int CodeB, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref short LivB);
        
        /// <summary>
        /// Address is input-only. value1 and value2 are required in-out BSTRs, and Ind and Srv are
        /// in-out shorts. Code and value3 to Value8 are optional in-out BSTRs, giving eleven
        /// parameters after Address. The result is a BSTR separate from all of them.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809638)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string MDT([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string value1, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string value2, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string value3, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value4, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value5, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value6, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value7, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value8);
        
        /// <summary>
        /// Value is a 32-bit int by value, Ind and Srv are in-out shorts, and Pwr is optional.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809647)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetOutPrx([System.Runtime.InteropServices.In()] int Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Signature identical to WR and WL: BSTR Address, in-out Ind and Srv, optional Value and
        /// Code, and a bool result.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809662)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool WY([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// One input BSTR and a byte result, so the returned value always lies in 0..255.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809671)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte ByteDecode([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string CodeByte);
        
        /// <summary>
        /// Value is a by-value BSTR, Ind and Srv are in-out shorts, and Pwr is optional.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809680)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CommandScene([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is a by-value short and Srv an in-out short. There is no return value.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809681)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadDimmer([System.Runtime.InteropServices.In()] short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Register is by value, while Value, Ind and Srv are in-out shorts, so the server can
        /// write back into the caller's Value. Pwr is optional.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809682)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteDimmer([System.Runtime.InteropServices.In()] short Register, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// No arguments and no return value, so the only failure signal is a COMException raised
        /// from a failing HRESULT.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809691)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void StartServer();
        
        /// <summary>
        /// Same empty signature as StartServer, in the following vtable slot.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809692)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void StartWorkstation();
        
        /// <summary>
        /// myName is an input BSTR. ISActive is an in-out VARIANT_BOOL, so the caller reads it
        /// after the call. The int result is separate from ISActive.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809693)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SerchApp([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string myName, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool ISActive);
        
        /// <summary>
        /// lForm is marshaled as an IDispatch pointer and passed by reference, so the server
        /// receives a dispatch interface for the object and may hand a different object back in its
        /// place.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809719)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void LockMouse([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object lForm);
        
        /// <summary>
        /// No arguments and no result; it sits in its own slot immediately after LockMouse.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809720)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void UnlockMouse();
        
        /// <summary>
        /// Flag is a by-value short and Srv an in-out short. Value is an optional in-out BSTR, and
        /// the result is bool.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809737)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool Ext_Process_Flag([System.Runtime.InteropServices.In()] short Flag, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Value is a by-value BSTR, Ind and Srv are in-out shorts, and Pwr is optional.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809746)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteEnabledCnfDSP([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Code is a by-value BSTR in the first position. Ind and Srv are in-out shorts, and Pwr is
        /// optional.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809747)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteDSPSetting([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Code, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Cmd is a by-value BSTR. Id and Srv are in-out shorts and Value an optional in-out BSTR,
        /// so the call can return text through Value without any return value.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809756)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MultimediaPlayer([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Cmd, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Id, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// key is a by-value short. name1, name2, nameValue and Value are all required in-out
        /// BSTRs, so callers need four string variables. The result is a separate BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809758)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string IntSyswin([System.Runtime.InteropServices.In()] short key, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string name1, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string name2, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string nameValue, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Ind is a by-value short and Srv an in-out short. It returns a BSTR. CounterIn2 and
        /// CounterIn3 share this exact signature.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809768)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string CounterIn1([System.Runtime.InteropServices.In()] short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Same signature as CounterIn1; only the DispId and vtable slot differ.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809769)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string CounterIn2([System.Runtime.InteropServices.In()] short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Same signature as CounterIn1 and CounterIn2, in the next slot.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809770)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string CounterIn3([System.Runtime.InteropServices.In()] short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Same Ind and Srv pair as the CounterIn members, but with no return value.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809771)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadCounter([System.Runtime.InteropServices.In()] short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Parameterless and returns a BSTR, which may be null.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809772)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string ObjVersion();
        
        /// <summary>
        /// Address is by value, and NumReg, Ind and Srv are in-out shorts. Value is optional with
        /// an empty-string default, which callers that omit it pass. Code is optional with no
        /// declared default. The result is a 32-bit int.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809787)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int DTHP([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short NumReg, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address is a by-value short, and Ind and Srv are in-out shorts. The result type is Flag,
        /// so the returned value is converted according to that type's interop definition and not
        /// to any primitive.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809788)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        Flag HP_ReadIO([System.Runtime.InteropServices.In()] short Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Registry is input-only. Root, key, Section and nameValue are required in-out BSTRs.
        /// Value is optional with a default of "*", so a caller that leaves it out passes that
        /// single character. The result is a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809798)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string XML([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Registry, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Root, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string key, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Section, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string nameValue, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("*")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Buffer is a 32-bit int by value, and Ind and Srv are in-out shorts. The result is a
        /// single-precision float.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809817)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        float BufferCount([System.Runtime.InteropServices.In()] int Buffer, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Pause uses C# default-parameter syntax, so CallFilter() with no argument passes 10. It
        /// is the only parameter of the call, and nothing is returned.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809819)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CallFilter([System.Runtime.InteropServices.In()] int Pause=10);
        
        /// <summary>
        /// Index is a by-value short, Ind and Srv are in-out shorts, and Pwr is optional.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809830)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadDaikinMode([System.Runtime.InteropServices.In()] short Index, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Command is a 32-bit int by value. Value is a required in-out BSTR, so any text the
        /// server places in it replaces the caller's variable. Ind and Srv are in-out shorts.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809841)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HP_ReadConfiguration([System.Runtime.InteropServices.In()] int Command, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Same first four parameters as HP_ReadConfiguration, plus a required in-out Pwr at the
        /// end.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809842)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HP_WriteConfiguration([System.Runtime.InteropServices.In()] int Command, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// DayWeek is the by-value first parameter here. Master, Node, Ind and Srv are in-out
        /// shorts.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809843)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HP_ReadChrono([System.Runtime.InteropServices.In()] short DayWeek, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Master, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Node, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Master is the only by-value input. Thirteen in-out shorts follow (Node, Group, Hour1 to
        /// Hour8, DayWeek, Ind, Srv), then a required Pwr. DayWeek comes after the hours here but
        /// first in HP_ReadChrono. Since all are shorts, a misplaced argument compiles silently.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809844)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HP_WriteChrono([System.Runtime.InteropServices.In()] short Master, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Node, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Group, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Hour1, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Hour2, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Hour3, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Hour4, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Hour5, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Hour6, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Hour7, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Hour8, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short DayWeek, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Num_Inp is by value. MasterIO and SlaveIO are in-out shorts, IS_Slave an in-out
        /// VARIANT_BOOL, and Ind and Srv in-out shorts. Pwr is required.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809845)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ResetOneInputIO([System.Runtime.InteropServices.In()] short Num_Inp, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short MasterIO, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short SlaveIO, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool IS_Slave, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Mode is a by-value byte (0..255). Channel, Value, Delay1, Delay2, Ind and Srv are in-out
        /// shorts. Attended is an optional in-out bool, and Pwr is optional with an empty-string
        /// default.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809856)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DMX_SetValue([System.Runtime.InteropServices.In()] byte Mode, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Channel, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Delay1, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Delay2, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref bool Attended, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Mode is a by-value byte, and Channel, Ind and Srv are in-out shorts. There is no Pwr on
        /// this member.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809857)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DMX_ReadValue([System.Runtime.InteropServices.In()] byte Mode, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Channel, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Same signature as DMX_ReadValue under a separate DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809858)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DMX_ReadDefaultValue([System.Runtime.InteropServices.In()] byte Mode, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Channel, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Value is an in-out byte here, while DMX_SetValue takes Value as a short, so a caller
        /// storing a short must cast, and unchecked conversion keeps only the low eight bits; for
        /// example, 300 becomes 300 - 256 = 44. Pwr defaults to an empty string.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809859)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DMX_WriteDefaultValue([System.Runtime.InteropServices.In()] byte Mode, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Channel, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref byte Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is a by-value short, Srv an in-out short, and Pwr optional with an empty-string
        /// default.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809860)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DMX_Reset([System.Runtime.InteropServices.In()] short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// XC_Code is a 32-bit int by value and Data an in-out BSTR. Ind is an in-out 32-bit int
        /// here, not a short, so it needs an int variable. Srv is a short, and Pwr defaults to an
        /// empty string.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809871)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteValue([System.Runtime.InteropServices.In()] int XC_Code, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same signature as WriteValue; Data is in-out, so text written by the server reaches the
        /// caller's variable.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809872)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadValue([System.Runtime.InteropServices.In()] int XC_Code, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// A single 32-bit int in and a Flag result, the same result type as HP_ReadIO.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809873)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        Flag WordDecode([System.Runtime.InteropServices.In()] int WordValue);
        
        /// <summary>
        /// NPhone is input-only. Activity and Svr are in-out shorts and VAddress an in-out int.
        /// Master is optional with a default of 5, so omitting it passes 5. Pwr is optional with no
        /// declared default.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809884)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Enabled_Phone([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Activity, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int VAddress, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Svr, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(((short)(5)))] ref short Master, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is a 32-bit int by value and Srv an in-out short. Pwr is optional with an
        /// empty-string default, and MasterHP is an optional in-out bool.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809885)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DeleteGsmLog([System.Runtime.InteropServices.In()] int Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref bool MasterHP);
        
        /// <summary>
        /// Same parameters as DeleteGsmLog, plus an optional in-out int NumLog whose default is
        /// 65535, which callers that omit it pass.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809886)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadGsmLog([System.Runtime.InteropServices.In()] int Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref bool MasterHP, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(65535)] ref int NumLog);
        
        /// <summary>
        /// NPhone is input-only, Ind an in-out int, and Srv an in-out short. MasterHP is an
        /// optional short defaulting to 0 here, while on DeleteGsmLog and ReadGsmLog MasterHP is a
        /// bool, so the same name needs different variable types.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809887)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CheckPhone([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// Ind is a by-value int and Srv an in-out short. MasterHP is an optional short defaulting
        /// to 0.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809888)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadPhone([System.Runtime.InteropServices.In()] int Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// Same signature as ReadPhone: int Ind by value, in-out Srv, and an optional short
        /// MasterHP defaulting to 0.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809889)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DeleteAllPhone([System.Runtime.InteropServices.In()] int Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// NameFile is a by-value BSTR. MyMonth is an optional in-out byte, while MyYear and
        /// RootData are optional in-out BSTRs, so month and year are passed as different types.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809890)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Log_Show([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string NameFile, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref byte MyMonth, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MyYear, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string RootData);
        
        /// <summary>
        /// Same as Send_SMS with an extra in-out Ind between Msg and Srv. PhoneNumber is
        /// input-only, and Msg, Ind, Srv and Pwr are all required in-out parameters.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809898)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Send_SMS_HP([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string PhoneNumber, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// One 32-bit int in and a 32-bit int out, with no other parameters. Callers receive only
        /// the returned value.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809909)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int WordToInteger([System.Runtime.InteropServices.In()] int Valore);
        
        /// <summary>
        /// Same int-to-int shape as WordToInteger, in the following slot.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809910)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int IntegertoWord([System.Runtime.InteropServices.In()] int Value);
        
        /// <summary>
        /// Same as Enabled_Phone with an extra in-out TimeFrame short between Activity and
        /// VAddress. Master still defaults to 5 and Pwr is optional.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809921)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Enabled_PhonePass([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Activity, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short TimeFrame, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int VAddress, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Svr, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(((short)(5)))] ref short Master, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// NBand is a by-value short, Ind an in-out 32-bit int, and Srv an in-out short. Pwr
        /// defaults to an empty string.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809932)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Read_Band([System.Runtime.InteropServices.In()] short NBand, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same layout as Set_Fasce: a by-value short, two in-out BSTRs (StartHour and StopHour),
        /// in-out Address and Svr shorts, and an optional Pwr.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809933)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_Band([System.Runtime.InteropServices.In()] short NBand, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StartHour, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StopHour, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Svr, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master is by value. Line, Ballast, Value, Ind and Srv are in-out shorts, and Pwr
        /// defaults to an empty string.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809944)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DALI_OnOff_Ballast([System.Runtime.InteropServices.In()] short Master, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Line, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ballast, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same as DALI_OnOff_Ballast with Group in place of Ballast. All in-out arguments are
        /// shorts, so swapping Group and Line compiles.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809945)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DALI_OnOff_Group([System.Runtime.InteropServices.In()] short Master, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Line, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Group, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master is by value, and Line and Ballast are in-out shorts. level and Fade are in-out
        /// bytes, so each is limited to 0..255. Ind and Srv follow, and Pwr defaults to an empty
        /// string.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809946)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Ballast([System.Runtime.InteropServices.In()] short Master, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Line, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ballast, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref byte level, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref byte Fade, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same as DALI_Dimmer_Ballast with Group in place of Ballast, keeping byte level and Fade.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809947)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Group([System.Runtime.InteropServices.In()] short Master, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Line, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Group, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref byte level, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref byte Fade, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// SceneL1 and SceneL2 are in-out System.Array parameters, marshaled by default as
        /// SAFEARRAYs. The signature does not fix their element type, so the array passed must have
        /// the element type the server expects, and the server may return a different array in
        /// either variable.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809948)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DALI_Go_To_Scene([System.Runtime.InteropServices.In()] short Master, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref System.Array SceneL1, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref System.Array SceneL2, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is a by-value short and Srv an in-out short. There is no return value.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809949)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HP_ReadStatusDALI([System.Runtime.InteropServices.In()] short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Every parameter is in-out and none is by value: Master and Node are shorts, PacWrite a
        /// bool, Cmd a 32-bit int and subCmd a BSTR. SendFillPacked further down takes Cmd as a
        /// short, so a value carried between the two needs a cast. The result is a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809968)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string FillPacket([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Master, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Node, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool PacWrite, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int Cmd, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string subCmd);
        
        /// <summary>
        /// Master is by value, and Zone, Ind and Srv are in-out shorts. Value is an in-out 32-bit
        /// int, and Pwr defaults to an empty string.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809979)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_Digital_AV([System.Runtime.InteropServices.In()] short Master, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Zone, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master is by value, and Zone, Ind and Srv are in-out shorts. There is no Value and no
        /// Pwr.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809980)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Read_Digital_AV([System.Runtime.InteropServices.In()] short Master, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Zone, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Master is by value. Zone and Command are in-out shorts, Value an in-out int, and Ind and
        /// Srv in-out shorts. Pwr defaults to an empty string.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809981)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_Analog_AV([System.Runtime.InteropServices.In()] short Master, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Zone, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Command, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same as Set_Analog_AV without Value or Pwr: Master by value, then in-out Zone, Command,
        /// Ind and Srv.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809982)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Read_Analog_AV([System.Runtime.InteropServices.In()] short Master, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Zone, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Command, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Master is by value, and Scenery, Ind and Srv are in-out shorts. Pwr defaults to an empty
        /// string.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809983)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_Scenery_AV([System.Runtime.InteropServices.In()] short Master, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Scenery, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// IR_Command is an in-out System.Array marshaled as a SAFEARRAY, so its element type must
        /// match what the server expects and it may come back replaced. Pwr defaults to an empty
        /// string.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809984)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void IR_Command_AV([System.Runtime.InteropServices.In()] short Master, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref System.Array IR_Command, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master is by value, Ind and Srv are in-out shorts, and Pwr defaults to an empty string.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809995)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Reset_AV([System.Runtime.InteropServices.In()] short Master, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// CPU_Address is a by-value short, and Master, Node and Srv are in-out shorts. The result
        /// is a 32-bit int.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610810011)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int VirtualCpu_Address([System.Runtime.InteropServices.In()] short CPU_Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Master, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Node, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Unlike most optional parameters here, Value is by value, with an empty-string default
        /// used when omitted. Code is an optional in-out BSTR, so both arguments can be left out.
        /// The result is bool.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610810014)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool StandbySvr([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Ind is a by-value short and Srv an in-out short. There is no return value.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610810025)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Status([System.Runtime.InteropServices.In()] short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Register is a 32-bit int by value. Bit is an in-out byte and Value an in-out bool, so
        /// the caller's variables can change. Ind and Srv are in-out shorts, Code is an optional
        /// in-out BSTR, and the result is an int.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610810041)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int WriteBit([System.Runtime.InteropServices.In()] int Register, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref byte Bit, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Master is by value. Node, Ind, Srv and Cmd are in-out shorts, subCmd an in-out BSTR, and
        /// SendWrite an in-out bool. Pwr is optional with a fixed non-empty default, unlike the
        /// empty-string defaults on the other members, so omitting it sends that fixed text.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610810055)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SendFillPacked([System.Runtime.InteropServices.In()] short Master, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Node, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Cmd, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string subCmd, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool SendWrite, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("pippo")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master is by value, Node, Ind and Srv are in-out shorts, and Pwr defaults to an empty
        /// string.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610810066)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SendEnabled([System.Runtime.InteropServices.In()] short Master, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Node, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Address is input-only. Subject and Msg are required in-out BSTRs and Srv an in-out
        /// short. Attachment is optional with an empty-string default, and Pwr is optional with no
        /// declared default.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610810084)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Service_Email([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Subject, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Attachment, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master is by value, NBand, Ind and Srv are in-out shorts, and Pwr defaults to an empty
        /// string.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610810095)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Read_BandPhonePass([System.Runtime.InteropServices.In()] short Master, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short NBand, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master is by value and NBand an in-out short. Hours and minutes are separate in-out
        /// BSTRs (StartHour, StartMinute, StopHour, StopMinute), while Set_Band takes only
        /// StartHour and StopHour. Ind and Srv follow, and Pwr defaults to an empty string.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610810096)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_BandPhonePass([System.Runtime.InteropServices.In()] short Master, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short NBand, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StartHour, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StartMinute, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StopHour, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StopMinute, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    }
}
