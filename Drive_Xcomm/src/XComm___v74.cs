/*
 * Declares a COM interop view of an external component: the members hold no managed logic, and
 * each call is forwarded by the runtime to the COM object that implements this interface. Most
 * methods share one calling shape. A leading argument is passed by value, followed by [In, Out]
 * ref arguments such as Ind and Srv, and often a trailing Pwr string, so the component can read
 * the caller's variables and also overwrite them. Strings cross as BSTRs, object results as
 * VARIANTs, and bool parameters default to VARIANT_BOOL. Callers obtain an instance by casting a
 * COM object to this interface and then call its members directly; nothing here requires one
 * member to be called before another.
 */
namespace Drive_Xcomm
{
  /// <summary>
  /// ComImport tells the runtime the type is defined by a registered COM type library, so the Guid
  /// must equal the interface IID the component exposes; with a different value the cast from the
  /// COM object fails at run time. No InterfaceType attribute is given, so the runtime treats the
  /// interface as dual: early-bound calls go through vtable slots in declaration order, which means
  /// members must not be reordered, inserted or removed. The DispId values serve late-bound
  /// IDispatch callers and must match the type library as well.
  /// </summary>
  [global::System.Runtime.InteropServices.TypeLibType(((short) (16)))]
  [global::System.Runtime.InteropServices.Guid("048126F6-D89E-4CF4-A68B-02114CC074A1")]
  [global::System.Runtime.InteropServices.ComImport()]
  public interface XComm___v74
  {
    /// <summary>
    /// Both accessors use the same DispId, as a COM property get/put pair does, and they take two
    /// consecutive vtable slots, getter first. The setter's value is marked In only, so nothing is
    /// copied back to the caller. The bool crosses as VARIANT_BOOL, the default for COM interface
    /// parameters.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1745027072)]
    bool DisabledServer { [global::System.Runtime.InteropServices.DispId(1745027072), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.InteropServices.DispId(1745027072), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [param: global::System.Runtime.InteropServices.In()] set; }
    
    /// <summary>
    /// NCard is passed by value; Activity, VAddress, Svr, Pwr and Delay are [In, Out] refs, so
    /// after the call the caller's variables hold whatever the component left in them. VAddress is
    /// an int here but a short in ReadNumTransAux, so values cannot always be moved between the two
    /// without a cast. Pwr and Delay are marked optional and have no recorded default. C# lets
    /// callers omit the ref keyword on COM interop methods; in that case a temporary is passed, and
    /// any written-back value is lost.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809350)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Enabled_Card([global::System.Runtime.InteropServices.In()] int NCard, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Activity, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref int VAddress, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Svr, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional()] ref short Delay);
    
    /// <summary>
    /// VAddress is passed by value as an int, so the component cannot change the caller's address.
    /// Svr is a required ref short, and Pwr is an optional ref BSTR with no recorded default.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809351)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void ReadCard([global::System.Runtime.InteropServices.In()] int VAddress, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Svr, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Takes no arguments and returns a VARIANT_BOOL, which the runtime maps to true or false. A
    /// failing HRESULT from the component surfaces as an exception rather than as a false result,
    /// because the interface does not use PreserveSig.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809352)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    bool ConnectSRV();
    
    /// <summary>
    /// Same parameterless shape as ConnectSRV, with its own DispId and vtable slot. The two are
    /// reached separately even though their signatures are identical.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809353)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    bool ConnectWS();
    
    /// <summary>
    /// PhoneNumber is In only, while Msg is an [In, Out] BSTR ref, so the caller's message variable
    /// may hold a different string after the call. Unlike ReadCard, both Srv and Pwr are required
    /// here; a caller must supply a variable for each.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809359)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Send_SMS([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string PhoneNumber, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Same parameter shape as Send_SMS and Send_Fax, with Address in place of the phone number.
    /// Because Msg, Srv and Pwr are refs, one set of variables reused across these calls carries
    /// any values written back by the previous call.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809360)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Send_E_Mail([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Parameter-for-parameter identical to Send_SMS and Send_E_Mail apart from the first name.
    /// Only the vtable slot and DispId distinguish them at the binary level, so a signature change
    /// in one does not affect the others.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809361)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Send_Fax([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string FaxNumber, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// The object result is marshaled as a VARIANT (UnmanagedType.Struct), so the managed value may
    /// be any boxed type, or null when the component returns VT_EMPTY. Callers must check its
    /// runtime type before casting. Voice is an optional ref short with no recorded default.
    /// </summary>
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
    [global::System.Runtime.InteropServices.DispId(1610809367)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    object LocalVoice([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional()] ref short Voice);
    
    /// <summary>
    /// Declared exactly like LocalVoice, with a VARIANT result and an optional Voice ref. Code that
    /// handles one result can follow the same type checks for the other.
    /// </summary>
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
    [global::System.Runtime.InteropServices.DispId(1610809368)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    object VoiceOnTheNet([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional()] ref short Voice);
    
    /// <summary>
    /// IP is an In-only BSTR. Port is an int ref rather than a short, so a port such as 50000 fits;
    /// a short holds at most 32767. Msg is a required ref BSTR and Srv an optional ref short. The
    /// result is a VARIANT and needs a type check before use.
    /// </summary>
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
    [global::System.Runtime.InteropServices.DispId(1610809375)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    object WriteSocket([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string IP, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref int Port, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional()] ref short Srv);
    
    /// <summary>
    /// One In-only BSTR goes in and one BSTR comes back. A null BSTR from the component arrives as
    /// a null managed string, so callers should not assume a non-null result.
    /// </summary>
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
    [global::System.Runtime.InteropServices.DispId(1610809382)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    string SendPassword([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Pass);
    
    /// <summary>
    /// VAddress is a by-value short here, unlike the int in ReadCard and ReadLogCard. An int
    /// address such as 40000 cannot be passed without an explicit cast, and in the default
    /// unchecked context that cast wraps it to -25536 (40000 - 65536).
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809389)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void ReadNumTransAux([global::System.Runtime.InteropServices.In()] short VAddress, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Srv is an int ref here, whereas most members use a short ref, so the caller's variable must
    /// be declared int; a short variable does not compile against a ref int parameter.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809390)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void ReadLogCard([global::System.Runtime.InteropServices.In()] int VAddress, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref int Srv);
    
    /// <summary>
    /// Like ReadLogCard, Srv is a ref int. Pwr is required rather than optional, so a caller must
    /// always pass a string variable for it.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809391)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void DeleteAllMemoryAux([global::System.Runtime.InteropServices.In()] int VAddress, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref int Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Parameterless, returning a 16-bit signed value in the range -32768 to 32767.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809399)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    short MaxSrv();
    
    /// <summary>
    /// Same shape as MaxSrv: no arguments and a short result.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809400)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    short MaxPlc();
    
    /// <summary>
    /// Ind is passed by value and Srv by ref; the result is a 32-bit int, wider than the short
    /// index that goes in.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809401)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int PlcType([global::System.Runtime.InteropServices.In()] short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv);
    
    [global::System.Runtime.InteropServices.DispId(1610809402)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int DT([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional()] ref bool ShortDt, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
    /// <summary>
    /// Address is a by-value short, Srv a required ref short, and Value and Code optional ref
    /// BSTRs. The return is a BSTR, which may come back null.
    /// </summary>
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
    [global::System.Runtime.InteropServices.DispId(1610809403)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    string WK0([global::System.Runtime.InteropServices.In()] short Address, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
    /// <summary>
    /// Address travels as an In-only BSTR while Ind and Srv are refs. The bool result is marshaled
    /// as VARIANT_BOOL.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809406)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    bool PLC_IN([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Signature identical to PLC_IN, with the next DispId and the following vtable slot.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809407)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    bool PLC_OUT([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv);
    
    [global::System.Runtime.InteropServices.DispId(1610809410)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    bool WR([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
    [global::System.Runtime.InteropServices.DispId(1610809411)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int SV([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
    [global::System.Runtime.InteropServices.DispId(1610809412)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int EV([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Like WK0, except there is no Srv parameter: after the short Address come only the optional
    /// Value and Code refs.
    /// </summary>
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
    [global::System.Runtime.InteropServices.DispId(1610809413)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    string WK1([global::System.Runtime.InteropServices.In()] short Address, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
    [global::System.Runtime.InteropServices.DispId(1610809414)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    bool MX([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv);
    
    [global::System.Runtime.InteropServices.DispId(1610809415)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    bool MY([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
    [global::System.Runtime.InteropServices.DispId(1610809416)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    bool IH([global::System.Runtime.InteropServices.In()] short Address, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv);
    
    [global::System.Runtime.InteropServices.DispId(1610809417)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    bool OH([global::System.Runtime.InteropServices.In()] short Address, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
    [global::System.Runtime.InteropServices.DispId(1610809420)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    bool WL([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
    /// <summary>
    /// The parameter list matches DT exactly, including ShortDt as an optional VARIANT_BOOL ref and
    /// the optional Value and Code BSTR refs. Only the DispId and vtable slot differ.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809421)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int LDT([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional()] ref bool ShortDt, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
    [global::System.Runtime.InteropServices.DispId(1610809422)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    bool K0([global::System.Runtime.InteropServices.In()] short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
    [global::System.Runtime.InteropServices.DispId(1610809423)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    bool K1([global::System.Runtime.InteropServices.In()] short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
    /// <summary>
    /// Point is In only; Value and Code are optional ref BSTRs, and the string result may be null.
    /// </summary>
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
    [global::System.Runtime.InteropServices.DispId(1610809439)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    string DataPoint([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Point, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
    /// <summary>
    /// Takes one In-only BSTR and returns a BSTR. No Srv or Ind arguments are involved.
    /// </summary>
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
    [global::System.Runtime.InteropServices.DispId(1610809455)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    string Send_Log([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg);
    
    /// <summary>
    /// Parameterless with a short result, the same shape as MaxSrv and MaxPlc.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809463)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    short MaxEny();
    
    /// <summary>
    /// Ind is by value here, not a ref. Srv is a ref short, and the result is a BSTR.
    /// </summary>
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
    [global::System.Runtime.InteropServices.DispId(1610809472)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    string EnergyData([global::System.Runtime.InteropServices.In()] short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Value is an In-only BSTR, and Ind and Srv are refs, so here the caller's index variable can
    /// be changed. Code is optional.
    /// </summary>
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
    [global::System.Runtime.InteropServices.DispId(1610809473)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    string AuxEnergy([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
    /// <summary>
    /// Takes a short Address and returns a short, with Srv as a ref. VirtualAddress takes a short
    /// CPU_Address but returns an int, so its result cannot be fed back here without a narrowing
    /// cast.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809474)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    short CPU_Address([global::System.Runtime.InteropServices.In()] short Address, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Num_card goes in as a BSTR. level, Data and Ora are required ref BSTRs, while XData1 and
    /// XData2 are optional. There is no Srv parameter, and the result is a short.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809482)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    short Local_card([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Num_card, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string level, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Ora, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string XData1, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string XData2);
    
    /// <summary>
    /// Num_Fascia is by value; Inizio and Fine are ref BSTRs, followed by Address and Svr as ref
    /// shorts and an optional Pwr. The types line up slot for slot with Set_Band, so the same local
    /// variables can serve both calls.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809483)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Set_Fasce([global::System.Runtime.InteropServices.In()] short Num_Fascia, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Inizio, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Fine, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Address, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Svr, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Code is a by-value int, Srv a required ref short, and Data an optional ref BSTR with no
    /// recorded default.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809491)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Busy([global::System.Runtime.InteropServices.In()] int Code, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data);
    
    /// <summary>
    /// NameFile is In only here, so the component cannot hand back a different file name. Srv is
    /// optional.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809492)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void FrameCapture([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string NameFile, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional()] ref short Srv);
    
    /// <summary>
    /// Unlike FrameCapture, NameFile is an [In, Out] ref, so the caller's file-name variable may
    /// change after the call. TimeRecorder is a by-value short.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809493)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void VideoCapture([global::System.Runtime.InteropServices.In()] short TimeRecorder, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string NameFile, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional()] ref short Srv);
    
    /// <summary>
    /// Value is a by-value short limited to -32768 to 32767; Srv is an optional ref.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809494)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void SetUpperLimit([global::System.Runtime.InteropServices.In()] short Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional()] ref short Srv);
    
    /// <summary>
    /// Declared the same way as SetUpperLimit, with a by-value short Value and an optional Srv ref.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809495)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void SetLowerLimit([global::System.Runtime.InteropServices.In()] short Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional()] ref short Srv);
    
    /// <summary>
    /// Destination is a by-value int, and NameFile is a required ref BSTR that may be rewritten.
    /// Srv is optional.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809496)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void MyVideo([global::System.Runtime.InteropServices.In()] int Destination, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string NameFile, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional()] ref short Srv);
    
    /// <summary>
    /// Takes a short and returns an int. An int result above 32767, for example 70000, cannot be
    /// passed back to CPU_Address's short parameter without loss.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809502)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int VirtualAddress([global::System.Runtime.InteropServices.In()] short CPU_Address, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Process is a by-value int, and the result is a 4-byte float. Callers comparing it should
    /// allow for single-precision rounding.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809507)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    float TaskTime([global::System.Runtime.InteropServices.In()] int Process, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Takes one In-only BSTR and returns a BSTR, which may be null.
    /// </summary>
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
    [global::System.Runtime.InteropServices.DispId(1610809508)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    string SysCnf([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Command);
    
    /// <summary>
    /// Address is a by-value short, and Ind and Srv are refs; the result is a BSTR.
    /// </summary>
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
    [global::System.Runtime.InteropServices.DispId(1610809521)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    string MSV([global::System.Runtime.InteropServices.In()] short Address, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Extends MSV's parameters with optional Value and Code refs, so a caller can pass the same
    /// Address, Ind and Srv variables to either.
    /// </summary>
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
    [global::System.Runtime.InteropServices.DispId(1610809522)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    string MEV([global::System.Runtime.InteropServices.In()] short Address, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
    /// <summary>
    /// Ind is by value here, while Pwr is a required ref BSTR.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809530)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void ResetInput([global::System.Runtime.InteropServices.In()] short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// ValueLed is by value, but ValueBuzzer is a ref short that the component may overwrite, along
    /// with Ind, Srv and the required Pwr.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809538)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void SetLedPRX([global::System.Runtime.InteropServices.In()] short ValueLed, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short ValueBuzzer, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Num_Inp is a by-value short; Ind and Srv are refs and Pwr is required. ResetOneInputIO takes
    /// the same leading value and adds MasterIO, SlaveIO and IS_Slave.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809546)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void ResetOneInput([global::System.Runtime.InteropServices.In()] short Num_Inp, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Value is an In-only BSTR, and TimeOFF, Ind and Srv are ref shorts. Pwr is optional. The
    /// signature is identical to WriteDSPBackLight.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809554)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void WriteDSPBuzzer([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short TimeOFF, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Same parameter shape as WriteDSPBuzzer: an In-only BSTR, three ref shorts and an optional
    /// Pwr.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809555)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void WriteDSPBackLight([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short TimeOFF, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// After Msg come eight ref short parameters: Num_Line, LineMode, BuzzMode, BuzzTime, LedMode,
    /// LedTime, Ind and Srv. Because they share one type, swapping two positional arguments still
    /// compiles, so named arguments make such calls easier to check.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809556)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void DSPWriteMsg([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Num_Line, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short LineMode, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short BuzzMode, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short BuzzTime, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short LedMode, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short LedTime, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// MsgL1 is In only, but MsgL2 and MsgL3 are ref BSTRs. Unlike DSPWriteMsg there is no
    /// Num_Line, so the run of ref shorts starts at LineMode.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809557)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void DSPWrite3Msg([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string MsgL1, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL2, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL3, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short LineMode, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short BuzzMode, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short BuzzTime, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short LedMode, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short LedTime, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Adds MsgL4 as a fourth string after DSPWrite3Msg's three; the trailing ref shorts and the
    /// optional Pwr are unchanged.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809558)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void DSPWrite4Msg([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string MsgL1, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL2, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL3, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL4, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short LineMode, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short BuzzMode, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short BuzzTime, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short LedMode, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short LedTime, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Ind is a by-value short here, and Srv is a ref. Pwr is optional with no recorded default.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809559)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void ReadDisplay([global::System.Runtime.InteropServices.In()] short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Button is by value; Ind and Srv are refs, and Pwr is optional.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809567)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void ResetButtonDSP([global::System.Runtime.InteropServices.In()] short Button, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Command is In only, and Value is an optional ref BSTR. This differs from SysCnf's
    /// single-argument form, and the result is again a BSTR.
    /// </summary>
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
    [global::System.Runtime.InteropServices.DispId(1610809584)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    string SysCnfAux([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Command, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
    
    /// <summary>
    /// Declared exactly like SysCnfAux: an In-only Command, an optional Value ref and a BSTR
    /// result.
    /// </summary>
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
    [global::System.Runtime.InteropServices.DispId(1610809585)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    string SysCnfPlc([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Command, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
    
    /// <summary>
    /// Takes one In-only BSTR and returns nothing; a failing HRESULT surfaces as an exception.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809586)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void ProcessName([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);
    
    /// <summary>
    /// WordOut, a ref BSTR, comes first, so unlike most members there is no leading by-value
    /// argument. Ind and Srv follow, and Pwr is optional.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809594)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void SetAllOutput([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string WordOut, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Code is a by-value int; Ind and Srv are refs, and Value and Pwr are optional BSTR refs.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809595)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void SubCode([global::System.Runtime.InteropServices.In()] int Code, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Value is a by-value short, and Pwr is optional.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809596)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void ReadLogCassaforte([global::System.Runtime.InteropServices.In()] short Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// CodeImp is by value. CardNum is a ref int, level and Timeframes are ref shorts, and
    /// FlagControl, DateScad and HourScad are required ref BSTRs. Data1 and Data2 are optional ref
    /// ints. There is no Srv parameter, and the result is a BSTR.
    /// </summary>
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
    [global::System.Runtime.InteropServices.DispId(1610809618)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    string WriteCard([global::System.Runtime.InteropServices.In()] int CodeImp, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref int CardNum, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short level, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string FlagControl, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string DateScad, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string HourScad, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Timeframes, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional()] ref int Data1, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional()] ref int Data2);
    
    /// <summary>
    /// The optional Pwr sits before the optional CodeB and LivB, so a caller who passes LivB
    /// positionally must also pass Pwr and CodeB; named arguments avoid this. CodeA and CodeB are
    /// ints, while LivA and LivB are shorts.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809627)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void WriteValidCode([global::System.Runtime.InteropServices.In()] int CodeA, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short LivA, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional()] ref int CodeB, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional()] ref short LivB);
    
    /// <summary>
    /// value1 and value2 are required ref BSTRs placed before Ind and Srv. Code and value3 through
    /// Value8 are optional and come after Srv, so naming them is the readable way to supply a later
    /// one alone.
    /// </summary>
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
    [global::System.Runtime.InteropServices.DispId(1610809638)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    string MDT([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string value1, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string value2, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string value3, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value4, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value5, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value6, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value7, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value8);
    
    /// <summary>
    /// Value is a by-value int rather than a short. Ind and Srv are refs, and Pwr is optional.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809647)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void SetOutPrx([global::System.Runtime.InteropServices.In()] int Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    [global::System.Runtime.InteropServices.DispId(1610809662)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    bool WY([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
    /// <summary>
    /// Takes an In-only BSTR and returns a byte, so the managed result is always in the range 0 to
    /// 255.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809671)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    byte ByteDecode([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string CodeByte);
    
    /// <summary>
    /// Value is an In-only BSTR, followed by the usual Ind and Srv refs and an optional Pwr.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809680)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void CommandScene([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Ind is by value and Srv is a ref; the method returns nothing, so any result must come back
    /// through Srv or from another member.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809681)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void ReadDimmer([global::System.Runtime.InteropServices.In()] short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Register is by value, but Value is a ref short, so the caller's value variable may be
    /// changed. Pwr is optional.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809682)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void WriteDimmer([global::System.Runtime.InteropServices.In()] short Register, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Takes no arguments and returns nothing; failure is reported only as an exception raised from
    /// the component's HRESULT.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809691)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void StartServer();
    
    /// <summary>
    /// Same empty signature as StartServer, in the following vtable slot.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809692)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void StartWorkstation();
    
    /// <summary>
    /// myName is In only, and ISActive is a ref bool marshaled as VARIANT_BOOL, so it can be set by
    /// the component. The result is an int.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809693)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int SerchApp([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string myName, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref bool ISActive);
    
    /// <summary>
    /// lForm is marshaled as an IDispatch pointer. A managed object passed here is exposed to COM
    /// through a callable wrapper, and because the parameter is a ref, the caller's variable may
    /// refer to a different object afterwards.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809719)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void LockMouse([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object lForm);
    
    /// <summary>
    /// Takes no arguments; it sits in its own slot after LockMouse.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809720)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void UnlockMouse();
    
    /// <summary>
    /// Flag is a by-value short, Srv a ref and Value an optional BSTR ref; the bool result arrives
    /// as VARIANT_BOOL.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809737)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    bool Ext_Process_Flag([global::System.Runtime.InteropServices.In()] short Flag, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
    
    /// <summary>
    /// Value is an In-only BSTR, followed by Ind and Srv refs and an optional Pwr. The signature is
    /// identical to WriteDSPSetting.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809746)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void WriteEnabledCnfDSP([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Declared like WriteEnabledCnfDSP, with Code as the leading In-only string.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809747)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void WriteDSPSetting([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Code, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Cmd is In only. Id and Srv are ref shorts, and Value is an optional ref BSTR.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809756)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void MultimediaPlayer([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Cmd, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Id, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
    
    /// <summary>
    /// key is a by-value short, and name1, name2, nameValue and Value are all required ref BSTRs,
    /// so each needs a variable even when unused. The result is a BSTR.
    /// </summary>
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
    [global::System.Runtime.InteropServices.DispId(1610809758)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    string IntSyswin([global::System.Runtime.InteropServices.In()] short key, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string name1, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string name2, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string nameValue, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
    
    /// <summary>
    /// Ind is a by-value short and Srv a ref; the result is a BSTR. CounterIn2 and CounterIn3 have
    /// the same signature.
    /// </summary>
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
    [global::System.Runtime.InteropServices.DispId(1610809768)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    string CounterIn1([global::System.Runtime.InteropServices.In()] short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Same signature as CounterIn1.
    /// </summary>
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
    [global::System.Runtime.InteropServices.DispId(1610809769)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    string CounterIn2([global::System.Runtime.InteropServices.In()] short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Same signature as CounterIn1 and CounterIn2.
    /// </summary>
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
    [global::System.Runtime.InteropServices.DispId(1610809770)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    string CounterIn3([global::System.Runtime.InteropServices.In()] short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Takes the same Ind and Srv as the CounterIn members but returns nothing.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809771)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void ReadCounter([global::System.Runtime.InteropServices.In()] short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Parameterless with a BSTR result; a null BSTR arrives as null.
    /// </summary>
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
    [global::System.Runtime.InteropServices.DispId(1610809772)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    string ObjVersion();
    
    /// <summary>
    /// NumReg, Ind and Srv are ref shorts after the In-only Address. Value is optional with an
    /// empty-string default recorded in metadata, while the optional Code has no recorded default.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809787)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int DTHP([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short NumReg, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue(""), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
    /// <summary>
    /// Returns Drive_Xcomm.Flag with no MarshalAs on the result, so default interop marshaling for
    /// that type applies. Address is by value; Ind and Srv are refs.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809788)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    global::Drive_Xcomm.Flag HP_ReadIO([global::System.Runtime.InteropServices.In()] short Address, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Registry is In only. Root, key, Section and nameValue are required ref BSTRs, and Value is
    /// optional with "*" recorded as its default, so a caller that omits it gets "*" rather than an
    /// empty string.
    /// </summary>
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
    [global::System.Runtime.InteropServices.DispId(1610809798)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    string XML([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Registry, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Root, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string key, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Section, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string nameValue, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue("*"), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
    
    /// <summary>
    /// Buffer is a by-value int and the result is a float; Ind and Srv are refs.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809817)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    float BufferCount([global::System.Runtime.InteropServices.In()] int Buffer, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Pause has a C# default of 10, so CallFilter() passes 10 and CallFilter(0) passes 0.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809819)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void CallFilter([global::System.Runtime.InteropServices.In()] int Pause = 10);
    
    /// <summary>
    /// Index is a by-value short, Ind and Srv are refs, and Pwr is optional with no recorded
    /// default.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809830)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void ReadDaikinMode([global::System.Runtime.InteropServices.In()] short Index, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Command is a by-value int and Value a required ref BSTR. Ind and Srv follow, and there is no
    /// Pwr parameter.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809841)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void HP_ReadConfiguration([global::System.Runtime.InteropServices.In()] int Command, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Same parameters as HP_ReadConfiguration plus a required Pwr ref BSTR at the end.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809842)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void HP_WriteConfiguration([global::System.Runtime.InteropServices.In()] int Command, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// DayWeek is by value here and comes first, while in HP_WriteChrono it is a ref near the end.
    /// Code moving between the two must reorder it.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809843)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void HP_ReadChrono([global::System.Runtime.InteropServices.In()] short DayWeek, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Master, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Node, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Master is by value, followed by thirteen ref shorts (Node, Group, Hour1 to Hour8, DayWeek,
    /// Ind, Srv) and a required Pwr. With so many same-typed parameters, a misplaced argument still
    /// compiles, so named arguments are the way to keep the order checkable.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809844)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void HP_WriteChrono([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Node, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Group, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Hour1, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Hour2, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Hour3, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Hour4, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Hour5, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Hour6, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Hour7, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Hour8, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short DayWeek, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Num_Inp is by value. MasterIO and SlaveIO are ref shorts, IS_Slave a ref VARIANT_BOOL, then
    /// Ind and Srv refs and a required Pwr.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809845)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void ResetOneInputIO([global::System.Runtime.InteropServices.In()] short Num_Inp, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short MasterIO, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short SlaveIO, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref bool IS_Slave, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Mode is a by-value byte; Channel, Value, Delay1, Delay2, Ind and Srv are ref shorts.
    /// Attended is an optional ref bool, and Pwr is optional with an empty-string default.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809856)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void DMX_SetValue([global::System.Runtime.InteropServices.In()] byte Mode, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Channel, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Delay1, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Delay2, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional()] ref bool Attended, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue(""), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Mode is a byte by value; Channel, Ind and Srv are ref shorts. The signature matches
    /// DMX_ReadDefaultValue.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809857)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void DMX_ReadValue([global::System.Runtime.InteropServices.In()] byte Mode, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Channel, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Same signature as DMX_ReadValue, in its own vtable slot.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809858)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void DMX_ReadDefaultValue([global::System.Runtime.InteropServices.In()] byte Mode, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Channel, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Value is a ref byte here, not a ref short as in DMX_SetValue, so it holds 0 to 255. An int
    /// of 300 converted to byte in the default unchecked context becomes 44. Pwr defaults to an
    /// empty string.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809859)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void DMX_WriteDefaultValue([global::System.Runtime.InteropServices.In()] byte Mode, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Channel, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref byte Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue(""), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Ind is by value, Srv a ref, and Pwr optional with an empty-string default.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809860)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void DMX_Reset([global::System.Runtime.InteropServices.In()] short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue(""), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Ind is a ref int here rather than a short; Srv stays a ref short. Data is a required ref
    /// BSTR, and Pwr defaults to an empty string. The signature is identical to ReadValue.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809871)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void WriteValue([global::System.Runtime.InteropServices.In()] int XC_Code, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref int Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue(""), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Same signature as WriteValue, including the int Ind and the empty-string Pwr default.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809872)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void ReadValue([global::System.Runtime.InteropServices.In()] int XC_Code, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref int Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue(""), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Takes a by-value int and returns Drive_Xcomm.Flag using default marshaling for that type.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809873)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    global::Drive_Xcomm.Flag WordDecode([global::System.Runtime.InteropServices.In()] int WordValue);
    
    /// <summary>
    /// Parallels Enabled_Card with a BSTR NPhone in place of the int NCard. Master is an optional
    /// ref short with a recorded default of 5, and Pwr is optional with no default.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809884)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Enabled_Phone([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Activity, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref int VAddress, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Svr, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue(((short) (5)))] ref short Master, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Ind is a by-value int. Pwr defaults to an empty string, and MasterHP is an optional ref bool
    /// here, while CheckPhone, ReadPhone and DeleteAllPhone declare a MasterHP of type short.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809885)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void DeleteGsmLog([global::System.Runtime.InteropServices.In()] int Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue(""), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional()] ref bool MasterHP);
    
    /// <summary>
    /// Adds NumLog after DeleteGsmLog's parameters. It is an optional ref int with a recorded
    /// default of 65535, a value that fits an int but exceeds the short maximum of 32767.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809886)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void ReadGsmLog([global::System.Runtime.InteropServices.In()] int Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue(""), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional()] ref bool MasterHP, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue(65535)] ref int NumLog);
    
    /// <summary>
    /// NPhone is In only, Ind is a ref int and Srv a ref short. MasterHP is an optional ref short
    /// with a default of 0.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809887)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void CheckPhone([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref int Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue(((short) (0)))] ref short MasterHP);
    
    /// <summary>
    /// Ind is a by-value int, and MasterHP an optional ref short defaulting to 0.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809888)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void ReadPhone([global::System.Runtime.InteropServices.In()] int Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue(((short) (0)))] ref short MasterHP);
    
    /// <summary>
    /// Same signature as ReadPhone, with MasterHP defaulting to 0.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809889)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void DeleteAllPhone([global::System.Runtime.InteropServices.In()] int Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue(((short) (0)))] ref short MasterHP);
    
    /// <summary>
    /// NameFile is In only. MyMonth is an optional ref byte, while MyYear and RootData are optional
    /// ref BSTRs, so the month and year arrive in different types.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809890)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Log_Show([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string NameFile, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional()] ref byte MyMonth, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MyYear, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string RootData);
    
    /// <summary>
    /// Like Send_SMS but with an Ind ref short inserted before Srv; positional calls copied from
    /// Send_SMS must be adjusted.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809898)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Send_SMS_HP([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string PhoneNumber, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Takes and returns a 32-bit int by value; nothing is written back to the caller.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809909)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int WordToInteger([global::System.Runtime.InteropServices.In()] int Valore);
    
    /// <summary>
    /// Same by-value int-to-int shape as WordToInteger.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809910)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int IntegertoWord([global::System.Runtime.InteropServices.In()] int Value);
    
    /// <summary>
    /// Matches Enabled_Phone with a TimeFrame ref short inserted between Activity and VAddress.
    /// Master again defaults to 5.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809921)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Enabled_PhonePass([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Activity, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short TimeFrame, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref int VAddress, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Svr, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue(((short) (5)))] ref short Master, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// NBand is by value, Ind a ref int and Srv a ref short; Pwr defaults to an empty string.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809932)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Read_Band([global::System.Runtime.InteropServices.In()] short NBand, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref int Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue(""), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Shape mirrors Set_Fasce: a by-value short, two ref BSTRs, Address and Svr ref shorts and an
    /// optional Pwr with no recorded default.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809933)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Set_Band([global::System.Runtime.InteropServices.In()] short NBand, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StartHour, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StopHour, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Address, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Svr, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Master is by value; Line, Ballast, Value, Ind and Srv are ref shorts, and Pwr defaults to an
    /// empty string. DALI_OnOff_Group has the same shape with Group in place of Ballast.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809944)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void DALI_OnOff_Ballast([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Line, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ballast, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue(""), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Same signature as DALI_OnOff_Ballast with Group in the third position.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809945)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void DALI_OnOff_Group([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Line, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Group, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue(""), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// level and Fade are ref bytes limited to 0 to 255, while Line and Ballast are ref shorts; Pwr
    /// defaults to an empty string.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809946)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void DALI_Dimmer_Ballast([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Line, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ballast, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref byte level, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref byte Fade, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue(""), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Same as DALI_Dimmer_Ballast with Group replacing Ballast.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809947)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void DALI_Dimmer_Group([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Line, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Group, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref byte level, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref byte Fade, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue(""), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// SceneL1 and SceneL2 are typed as System.Array, so the declaration fixes neither element type
    /// nor rank. Because they are refs, each variable may point to a different array after the
    /// call.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809948)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void DALI_Go_To_Scene([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref System.Array SceneL1, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref System.Array SceneL2, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue(""), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Ind is by value and Srv a ref; nothing else is exchanged.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809949)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void HP_ReadStatusDALI([global::System.Runtime.InteropServices.In()] short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Every parameter is a ref, including Master and Node. Cmd is an int here but a short in
    /// SendFillPacked, so passing a Cmd of 40000 to SendFillPacked needs a cast that wraps it to
    /// -25536.
    /// </summary>
    [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
    [global::System.Runtime.InteropServices.DispId(1610809968)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    string FillPacket([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Master, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Node, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref bool PacWrite, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref int Cmd, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string subCmd);
    
    /// <summary>
    /// Master is by value. Zone is a ref short, Value a ref int, and Pwr defaults to an empty
    /// string.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809979)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Set_Digital_AV([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Zone, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref int Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue(""), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Master is by value, and Zone, Ind and Srv are refs; no value goes in.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809980)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Read_Digital_AV([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Zone, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Adds a Command ref short between Zone and the int Value, compared with Set_Digital_AV.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809981)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Set_Analog_AV([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Zone, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Command, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref int Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue(""), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Carries Zone and Command as refs, like Set_Analog_AV, but has no Value or Pwr.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809982)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Read_Analog_AV([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Zone, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Command, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Scenery is a ref short after the by-value Master; Pwr defaults to an empty string.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809983)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Set_Scenery_AV([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Scenery, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue(""), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// IR_Command is a ref System.Array whose element type the declaration leaves open, and it may
    /// be replaced by the call.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809984)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void IR_Command_AV([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref System.Array IR_Command, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue(""), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Master is by value; Ind and Srv are refs, and Pwr defaults to an empty string.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610809995)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Reset_AV([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue(""), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// CPU_Address is a by-value short; Master, Node and Srv are refs, and the result is an int,
    /// wider than VirtualAddress's input.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610810011)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int VirtualCpu_Address([global::System.Runtime.InteropServices.In()] short CPU_Address, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Master, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Node, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Value is an optional by-value BSTR with an empty-string default, and Code an optional ref.
    /// The result is a VARIANT_BOOL.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610810014)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    bool StandbySvr([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue(""), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
    /// <summary>
    /// Ind is by value and Srv a ref; nothing is returned.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610810025)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Status([global::System.Runtime.InteropServices.In()] short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Register is a by-value int. Bit is a ref byte and Value a ref VARIANT_BOOL, followed by Ind
    /// and Srv refs and an optional Code; the result is an int.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610810041)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    int WriteBit([global::System.Runtime.InteropServices.In()] int Register, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref byte Bit, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref bool Value, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
    /// <summary>
    /// Parameter order differs from FillPacket: Ind and Srv come between Node and Cmd, SendWrite
    /// comes last before Pwr, and Cmd is a short. Pwr carries a non-empty recorded default, unlike
    /// the empty defaults elsewhere.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610810055)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void SendFillPacked([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Node, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Cmd, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string subCmd, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref bool SendWrite, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue("pippo"), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Master is by value; Node, Ind and Srv are refs, and Pwr defaults to an empty string.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610810066)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void SendEnabled([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Node, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue(""), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Address is In only, Subject and Msg are required ref BSTRs, and Srv is a ref short.
    /// Attachment defaults to an empty string, while Pwr is optional with no recorded default.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610810084)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Service_Email([global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Subject, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue(""), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Attachment, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Master is by value; NBand, Ind and Srv are refs, and Pwr defaults to an empty string.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610810095)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Read_BandPhonePass([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short NBand, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue(""), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
    /// <summary>
    /// Start and stop times come as four separate ref BSTRs for hours and minutes, whereas Set_Band
    /// takes only StartHour and StopHour. Values built for one cannot be passed unchanged to the
    /// other.
    /// </summary>
    [global::System.Runtime.InteropServices.DispId(1610810096)]
    [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    void Set_BandPhonePass([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short NBand, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StartHour, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StartMinute, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StopHour, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StopMinute, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In(), global::System.Runtime.InteropServices.Out(), global::System.Runtime.InteropServices.Optional(), global::System.Runtime.InteropServices.DefaultParameterValue(""), global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
  }
}
