/*
 * Declares the managed side of a COM automation interface that .NET code uses to call an external
 * component, identified by a fixed interface GUID. Every member carries InternalCall and a DispId,
 * so none has a C# body: each call leaves managed code through the runtime's COM wrapper. Strings
 * cross as BSTRs, bool as VARIANT_BOOL and object returns as VARIANTs. Most members follow one
 * pattern: a by-value address, code or index first, then by-reference Ind and Srv shorts, then
 * optional Value, Code or Pwr strings that the component may rewrite. The interface keeps no state
 * of its own, and no call order is enforced here.
 */
namespace Drive_Xcomm {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    /// <summary>
    /// ComImport and Guid make the runtime obtain this interface from a COM object through
    /// QueryInterface with this IID, so changing the GUID makes casts of that object fail with
    /// InvalidCastException. TypeLibType 16 is TypeLibTypeFlags.FHidden. With no InterfaceType
    /// attribute the interface defaults to dual, so early-bound calls use vtable slots in
    /// declaration order: inserting, removing or reordering members shifts every later slot and
    /// sends calls to the wrong function.
    /// </summary>
    [ComImport()]
    [Guid("A17D07E3-38C6-4833-ACC8-77C07CC1E696")]
    [TypeLibType(((short)(16)))]
    public interface XComm___v78 {
        
        /// <summary>
        /// Both accessors share one DispId, as COM property get and put do. Reads and writes are
        /// VARIANT_BOOL values: zero maps to false and any other value maps to true.
        /// </summary>
        [DispId(1745027072)]
        bool DisabledServer {
            [DispId(1745027072)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            // The setter's value is marked In only, so assigning the property sends the flag and
            // reads nothing back.
            [DispId(1745027072)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// NCard is the only value sent purely by value. Activity, VAddress, Svr, Pwr and Delay are
        /// all in/out, so the caller's variables can hold different values after the call. VAddress
        /// must be an int variable and Svr a short one, because a ref argument has to match its
        /// parameter type exactly.
        /// </summary>
        [DispId(1610809350)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_Card([In()] int NCard, [In()] [Out()] ref short Activity, [In()] [Out()] ref int VAddress, [In()] [Out()] ref short Svr, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In()] [Out()] [Optional()] ref short Delay);
        
        /// <summary>
        /// VAddress is a 32-bit int here, the same width as in Enabled_Card, so an address taken
        /// from that call can be passed on without narrowing.
        /// </summary>
        [DispId(1610809351)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadCard([In()] int VAddress, [In()] [Out()] ref short Svr, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes no arguments and returns a VARIANT_BOOL converted to bool. ConnectWS below has the
        /// same shape.
        /// </summary>
        [DispId(1610809352)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ConnectSRV();
        
        [DispId(1610809353)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ConnectWS();
        
        /// <summary>
        /// PhoneNumber travels in only, but Msg, Srv and Pwr are by reference. The component may
        /// therefore replace the caller's Msg string, and code that reuses the same variable for a
        /// second send may send the altered text. Send_E_Mail and Send_Fax below have the identical
        /// parameter shape.
        /// </summary>
        [DispId(1610809359)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Send_SMS([In()] [MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809360)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Send_E_Mail([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809361)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Send_Fax([In()] [MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// The return is marshaled as a VARIANT (UnmanagedType.Struct on object), so the caller
        /// receives a boxed value whose runtime type is decided by the component and must be
        /// checked before casting. Voice is optional but still in/out.
        /// </summary>
        [DispId(1610809367)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object LocalVoice([In()] [MarshalAs(UnmanagedType.BStr)] string Msg, [In()] [Out()] [Optional()] ref short Voice);
        
        /// <summary>
        /// Same signature and VARIANT return as LocalVoice, so the two are interchangeable at every
        /// call site as far as the compiler can tell.
        /// </summary>
        [DispId(1610809368)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object VoiceOnTheNet([In()] [MarshalAs(UnmanagedType.BStr)] string Msg, [In()] [Out()] [Optional()] ref short Voice);
        
        /// <summary>
        /// Port is by reference and so needs an int variable, not a literal, unless the caller
        /// relies on C#'s COM rule of passing a temporary. In that case any change the component
        /// makes to Port is discarded.
        /// </summary>
        [DispId(1610809375)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object WriteSocket([In()] [MarshalAs(UnmanagedType.BStr)] string IP, [In()] [Out()] ref int Port, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] [Optional()] ref short Srv);
        
        /// <summary>
        /// Takes one BSTR in and returns a new BSTR, with no by-reference parameters, so nothing in
        /// the caller's variables changes.
        /// </summary>
        [DispId(1610809382)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SendPassword([In()] [MarshalAs(UnmanagedType.BStr)] string Pass);
        
        /// <summary>
        /// Unlike the neighbouring calls, VAddress is a short here. Narrowing an int address from
        /// Enabled_Card in an unchecked context wraps values above 32767: for example, (short)40000
        /// becomes -25536.
        /// </summary>
        [DispId(1610809389)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadNumTransAux([In()] short VAddress, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Srv is an int here, unlike the short status used by most members, so a short variable
        /// cannot be passed by ref and the caller needs a separate int.
        /// </summary>
        [DispId(1610809390)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadLogCard([In()] int VAddress, [In()] [Out()] ref int Srv);
        
        /// <summary>
        /// Srv is again an int, and Pwr is required rather than optional, so every caller must
        /// supply a string variable for it.
        /// </summary>
        [DispId(1610809391)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteAllMemoryAux([In()] int VAddress, [In()] [Out()] ref int Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Returns a bare 16-bit short with no arguments. MaxPlc and MaxEny below have the same
        /// form.
        /// </summary>
        [DispId(1610809399)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short MaxSrv();
        
        [DispId(1610809400)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short MaxPlc();
        
        /// <summary>
        /// Ind goes in by value and Srv by reference. The 32-bit result comes back as the return
        /// value rather than through a parameter.
        /// </summary>
        [DispId(1610809401)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int PlcType([In()] short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// The three trailing parameters are optional. Omitting ShortDt sends default(bool), which
        /// is false. Code that needs the value text should pass Value as a variable and read it
        /// after the call, because the component can write into it.
        /// </summary>
        [DispId(1610809402)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int DT([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] ref bool ShortDt, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// The address is a short rather than a string, and the result arrives as a returned BSTR.
        /// Value and Code are optional in/out strings.
        /// </summary>
        [DispId(1610809403)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK0([In()] short Address, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// The address is a string sent by value, and Ind and Srv are by reference. The bool result
        /// is converted from a VARIANT_BOOL. PLC_OUT has the same shape.
        /// </summary>
        [DispId(1610809406)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool PLC_IN([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        [DispId(1610809407)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool PLC_OUT([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Same parameter list as SV and the string-address reads around it, but the result is a
        /// bool where SV returns an int.
        /// </summary>
        [DispId(1610809410)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool WR([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Shares WR's parameters but returns an int, so callers switching between the two must
        /// change the type of the result variable.
        /// </summary>
        [DispId(1610809411)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int SV([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Has the short three-parameter form with no optional Value or Code.
        /// </summary>
        [DispId(1610809412)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int EV([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Unlike WK0 there is no Srv parameter: only the short address plus optional Value and
        /// Code reach the component.
        /// </summary>
        [DispId(1610809413)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK1([In()] short Address, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// String-address bool call in the three-parameter form. MY below adds optional Value and
        /// Code.
        /// </summary>
        [DispId(1610809414)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool MX([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        [DispId(1610809415)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool MY([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// IH and OH take a numeric short address, whereas MX and MY take a string one, so the same
        /// address must be given in two forms depending on the call.
        /// </summary>
        [DispId(1610809416)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool IH([In()] short Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        [DispId(1610809417)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool OH([In()] short Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Same parameter list and bool return as WR.
        /// </summary>
        [DispId(1610809420)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool WL([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Identical signature to DT, including the optional ShortDt flag, so a call to one
        /// compiles unchanged against the other.
        /// </summary>
        [DispId(1610809421)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int LDT([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] ref bool ShortDt, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Takes Ind by value plus Srv by reference. K1 below drops Srv and keeps only the optional
        /// strings.
        /// </summary>
        [DispId(1610809422)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool K0([In()] short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        [DispId(1610809423)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool K1([In()] short Ind, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Point is the only required argument. Value and Code are optional in/out BSTRs, and the
        /// result is a returned BSTR.
        /// </summary>
        [DispId(1610809439)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DataPoint([In()] [MarshalAs(UnmanagedType.BStr)] string Point, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// One BSTR in and one BSTR out, with no by-reference arguments.
        /// </summary>
        [DispId(1610809455)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string Send_Log([In()] [MarshalAs(UnmanagedType.BStr)] string Msg);
        
        [DispId(1610809463)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short MaxEny();
        
        /// <summary>
        /// Ind is by value, so only Srv can change. The data comes back as the returned BSTR.
        /// </summary>
        [DispId(1610809472)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EnergyData([In()] short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Value here is the by-value input and Ind is by reference, the reverse of the usual
        /// order, where Ind comes first.
        /// </summary>
        [DispId(1610809473)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string AuxEnergy([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Returns a short computed from a short address. VirtualAddress further down takes a short
        /// and returns an int, so converting one way and back can involve different widths.
        /// </summary>
        [DispId(1610809474)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short CPU_Address([In()] short Address, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Four of the six strings are required and in/out, so the call always needs variables for
        /// level, Data and Ora. XData1 and XData2 may be omitted.
        /// </summary>
        [DispId(1610809482)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short Local_card([In()] [MarshalAs(UnmanagedType.BStr)] string Num_card, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string level, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Data, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Ora, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string XData1, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string XData2);
        
        /// <summary>
        /// Inizio and Fine are in/out strings, Address and Svr in/out shorts, and Pwr optional.
        /// Set_Band further down has the same parameter types in the same order.
        /// </summary>
        [DispId(1610809483)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Fasce([In()] short Num_Fascia, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Fine, [In()] [Out()] ref short Address, [In()] [Out()] ref short Svr, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Code is an int sent by value. Srv and the optional Data string come back by reference.
        /// </summary>
        [DispId(1610809491)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Busy([In()] int Code, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Data);
        
        /// <summary>
        /// The file name is in only. Srv is optional here, unlike most members, so a call with just
        /// the name compiles.
        /// </summary>
        [DispId(1610809492)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FrameCapture([In()] [MarshalAs(UnmanagedType.BStr)] string NameFile, [In()] [Out()] [Optional()] ref short Srv);
        
        /// <summary>
        /// NameFile is by reference in this call, unlike FrameCapture, so the component can replace
        /// the caller's file name string.
        /// </summary>
        [DispId(1610809493)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void VideoCapture([In()] short TimeRecorder, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In()] [Out()] [Optional()] ref short Srv);
        
        /// <summary>
        /// The limit is a short, so only values from -32768 to 32767 can be sent. SetLowerLimit
        /// below has the same form.
        /// </summary>
        [DispId(1610809494)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetUpperLimit([In()] short Value, [In()] [Out()] [Optional()] ref short Srv);
        
        [DispId(1610809495)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetLowerLimit([In()] short Value, [In()] [Out()] [Optional()] ref short Srv);
        
        /// <summary>
        /// Destination is a 32-bit int, and NameFile is by reference as in VideoCapture.
        /// </summary>
        [DispId(1610809496)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void MyVideo([In()] int Destination, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In()] [Out()] [Optional()] ref short Srv);
        
        /// <summary>
        /// Returns a 32-bit int from a 16-bit CPU address, the reverse of CPU_Address's short
        /// result.
        /// </summary>
        [DispId(1610809502)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int VirtualAddress([In()] short CPU_Address, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Returns a float, a 32-bit single, keyed by an int that is sent by value.
        /// </summary>
        [DispId(1610809507)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        float TaskTime([In()] int Process, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Takes one BSTR command and returns a BSTR. SysCnfAux and SysCnfPlc add an optional
        /// in/out Value.
        /// </summary>
        [DispId(1610809508)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnf([In()] [MarshalAs(UnmanagedType.BStr)] string Command);
        
        /// <summary>
        /// Address is a numeric short with Ind and Srv by reference. The result comes back as a
        /// returned BSTR.
        /// </summary>
        [DispId(1610809521)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MSV([In()] short Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        [DispId(1610809522)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MEV([In()] short Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Pwr is required here, so even callers with no value must pass a string variable.
        /// </summary>
        [DispId(1610809530)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetInput([In()] short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// ValueLed is the only by-value argument. The buzzer value, Ind and Srv are all in/out and
        /// can come back changed.
        /// </summary>
        [DispId(1610809538)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetLedPRX([In()] short ValueLed, [In()] [Out()] ref short ValueBuzzer, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809546)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetOneInput([In()] short Num_Inp, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Value is a by-value BSTR and TimeOFF an in/out short. WriteDSPBackLight below has the
        /// same shape.
        /// </summary>
        [DispId(1610809554)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPBuzzer([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] ref short TimeOFF, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809555)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPBackLight([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] ref short TimeOFF, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ten parameters, six of them in/out shorts that sit side by side. Named arguments guard
        /// against swapping mode and time values, since the compiler cannot tell them apart by
        /// type.
        /// </summary>
        [DispId(1610809556)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DSPWriteMsg([In()] [MarshalAs(UnmanagedType.BStr)] string Msg, [In()] [Out()] ref short Num_Line, [In()] [Out()] ref short LineMode, [In()] [Out()] ref short BuzzMode, [In()] [Out()] ref short BuzzTime, [In()] [Out()] ref short LedMode, [In()] [Out()] ref short LedTime, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// The first line is in only, but later lines are by reference, so the component may
        /// rewrite the caller's second and third line strings. DSPWrite4Msg adds a fourth in/out
        /// line.
        /// </summary>
        [DispId(1610809557)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DSPWrite3Msg([In()] [MarshalAs(UnmanagedType.BStr)] string MsgL1, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In()] [Out()] ref short LineMode, [In()] [Out()] ref short BuzzMode, [In()] [Out()] ref short BuzzTime, [In()] [Out()] ref short LedMode, [In()] [Out()] ref short LedTime, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809558)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DSPWrite4Msg([In()] [MarshalAs(UnmanagedType.BStr)] string MsgL1, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In()] [Out()] ref short LineMode, [In()] [Out()] ref short BuzzMode, [In()] [Out()] ref short BuzzTime, [In()] [Out()] ref short LedMode, [In()] [Out()] ref short LedTime, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is by value, with Srv and the optional Pwr by reference.
        /// </summary>
        [DispId(1610809559)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDisplay([In()] short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809567)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetButtonDSP([In()] short Button, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809584)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfAux([In()] [MarshalAs(UnmanagedType.BStr)] string Command, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        [DispId(1610809585)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfPlc([In()] [MarshalAs(UnmanagedType.BStr)] string Command, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Sends a single name and returns nothing, so the call gives no success indicator.
        /// </summary>
        [DispId(1610809586)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ProcessName([In()] [MarshalAs(UnmanagedType.BStr)] string Name);
        
        /// <summary>
        /// WordOut is by reference and is the first parameter, so it needs a string variable and
        /// may come back altered.
        /// </summary>
        [DispId(1610809594)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetAllOutput([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Code is an int by value, followed by by-reference Ind and Srv and then optional Value
        /// and Pwr strings.
        /// </summary>
        [DispId(1610809595)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SubCode([In()] int Code, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809596)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadLogCassaforte([In()] short Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Nine parameters: CodeImp by value and eight by reference, with Data1 and Data2 optional
        /// ints. CardNum is an int while level and Timeframes are shorts, so each needs a variable
        /// of exactly that type. The result is a returned BSTR.
        /// </summary>
        [DispId(1610809618)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WriteCard([In()] int CodeImp, [In()] [Out()] ref int CardNum, [In()] [Out()] ref short level, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In()] [Out()] ref short Timeframes, [In()] [Out()] [Optional()] ref int Data1, [In()] [Out()] [Optional()] ref int Data2);
        
        /// <summary>
        /// CodeB and LivB are optional. Omitting them sends default values, 0 for both, rather than
        /// leaving them unset.
        /// </summary>
        [DispId(1610809627)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteValidCode([In()] int CodeA, [In()] [Out()] ref short LivA, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In()] [Out()] [Optional()] ref int CodeB, [In()] [Out()] [Optional()] ref short LivB);
        
        /// <summary>
        /// Address is by value and the other eleven parameters are in/out. value1 and value2 are
        /// required while value3 to Value8 are optional, so named arguments keep the eight value
        /// strings in order.
        /// </summary>
        [DispId(1610809638)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MDT([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string value1, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string value2, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string value3, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value4, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value5, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value6, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value7, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value8);
        
        /// <summary>
        /// Value is an int by value. Ind, Srv and the optional Pwr follow by reference.
        /// </summary>
        [DispId(1610809647)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetOutPrx([In()] int Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809662)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool WY([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// The result is a byte, so any decoded value lies between 0 and 255.
        /// </summary>
        [DispId(1610809671)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        byte ByteDecode([In()] [MarshalAs(UnmanagedType.BStr)] string CodeByte);
        
        /// <summary>
        /// Value is a by-value BSTR followed by the common Ind, Srv and optional Pwr.
        /// </summary>
        [DispId(1610809680)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CommandScene([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809681)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDimmer([In()] short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Register is by value, but the written Value is by reference and can be changed by the
        /// component.
        /// </summary>
        [DispId(1610809682)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDimmer([In()] short Register, [In()] [Out()] ref short Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Neither this call nor StartWorkstation takes arguments or returns anything, so neither
        /// reports failure through its signature.
        /// </summary>
        [DispId(1610809691)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void StartServer();
        
        [DispId(1610809692)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void StartWorkstation();
        
        /// <summary>
        /// ISActive is an in/out bool carried as a VARIANT_BOOL, so the caller reads it after the
        /// call alongside the int result.
        /// </summary>
        [DispId(1610809693)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int SerchApp([In()] [MarshalAs(UnmanagedType.BStr)] string myName, [In()] [Out()] ref bool ISActive);
        
        /// <summary>
        /// The form is passed as an IDispatch pointer by reference, so the object must be visible
        /// to COM through IDispatch, and the caller's variable may point to a different object
        /// afterwards. UnlockMouse below takes no arguments.
        /// </summary>
        [DispId(1610809719)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void LockMouse([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object lForm);
        
        [DispId(1610809720)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void UnlockMouse();
        
        /// <summary>
        /// Flag is a short by value. Srv and the optional Value are in/out, and the bool result is
        /// converted from a VARIANT_BOOL.
        /// </summary>
        [DispId(1610809737)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool Ext_Process_Flag([In()] short Flag, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        [DispId(1610809746)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteEnabledCnfDSP([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809747)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPSetting([In()] [MarshalAs(UnmanagedType.BStr)] string Code, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Id takes the place of the usual Ind, and Value is optional.
        /// </summary>
        [DispId(1610809756)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void MultimediaPlayer([In()] [MarshalAs(UnmanagedType.BStr)] string Cmd, [In()] [Out()] ref short Id, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Every string after key is required and in/out, so four string variables must exist
        /// before the call.
        /// </summary>
        [DispId(1610809758)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IntSyswin([In()] short key, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string name1, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string name2, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// CounterIn1, CounterIn2 and CounterIn3 share this exact signature and differ only in
        /// DispId.
        /// </summary>
        [DispId(1610809768)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn1([In()] short Ind, [In()] [Out()] ref short Srv);
        
        [DispId(1610809769)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn2([In()] short Ind, [In()] [Out()] ref short Srv);
        
        [DispId(1610809770)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn3([In()] short Ind, [In()] [Out()] ref short Srv);
        
        [DispId(1610809771)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadCounter([In()] short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Takes nothing and returns a BSTR.
        /// </summary>
        [DispId(1610809772)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ObjVersion();
        
        /// <summary>
        /// Value declares an empty-string default, but Code declares none. Omitting Value sends "",
        /// while omitting Code sends default(string), which is null.
        /// </summary>
        [DispId(1610809787)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int DTHP([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short NumReg, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// The address is numeric, and the result type is Flag rather than a primitive.
        /// </summary>
        [DispId(1610809788)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        Flag HP_ReadIO([In()] short Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Value's declared default is "*", so a caller that omits it sends "*" rather than an
        /// empty string. The other four strings after Registry are required in/out.
        /// </summary>
        [DispId(1610809798)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string XML([In()] [MarshalAs(UnmanagedType.BStr)] string Registry, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Root, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string key, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Section, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("*")] ref string Value);
        
        /// <summary>
        /// Returns a float for an int buffer key, with Ind and Srv by reference.
        /// </summary>
        [DispId(1610809817)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        float BufferCount([In()] int Buffer, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Pause is a plain C# default: CallFilter() sends 10, and CallFilter(0) sends 0.
        /// </summary>
        [DispId(1610809819)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CallFilter([In()] int Pause = 10);
        
        [DispId(1610809830)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDaikinMode([In()] short Index, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Value is required and in/out here. HP_WriteConfiguration below has the same shape but
        /// adds a required Pwr.
        /// </summary>
        [DispId(1610809841)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadConfiguration([In()] int Command, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        [DispId(1610809842)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_WriteConfiguration([In()] int Command, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// DayWeek is by value while Master and Node are by reference, so they can come back
        /// altered.
        /// </summary>
        [DispId(1610809843)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadChrono([In()] short DayWeek, [In()] [Out()] ref short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Fifteen parameters, eight of them consecutive in/out short hours. Named arguments
        /// prevent Hour values from being shifted by one position.
        /// </summary>
        [DispId(1610809844)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_WriteChrono([In()] short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref short Group, [In()] [Out()] ref short Hour1, [In()] [Out()] ref short Hour2, [In()] [Out()] ref short Hour3, [In()] [Out()] ref short Hour4, [In()] [Out()] ref short Hour5, [In()] [Out()] ref short Hour6, [In()] [Out()] ref short Hour7, [In()] [Out()] ref short Hour8, [In()] [Out()] ref short DayWeek, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// IS_Slave is an in/out bool, so the component may flip the caller's flag along with the
        /// master and slave shorts.
        /// </summary>
        [DispId(1610809845)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetOneInputIO([In()] short Num_Inp, [In()] [Out()] ref short MasterIO, [In()] [Out()] ref short SlaveIO, [In()] [Out()] ref bool IS_Slave, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Mode is a byte by value. Attended defaults to false when omitted, and Pwr declares an
        /// empty-string default.
        /// </summary>
        [DispId(1610809856)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_SetValue([In()] byte Mode, [In()] [Out()] ref short Channel, [In()] [Out()] ref short Value, [In()] [Out()] ref short Delay1, [In()] [Out()] ref short Delay2, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] ref bool Attended, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        
        [DispId(1610809857)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_ReadValue([In()] byte Mode, [In()] [Out()] ref short Channel, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        [DispId(1610809858)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_ReadDefaultValue([In()] byte Mode, [In()] [Out()] ref short Channel, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// The written Value is a byte here, unlike DMX_SetValue's short, so it is limited to 0
        /// through 255.
        /// </summary>
        [DispId(1610809859)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_WriteDefaultValue([In()] byte Mode, [In()] [Out()] ref short Channel, [In()] [Out()] ref byte Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        
        [DispId(1610809860)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_Reset([In()] short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        
        /// <summary>
        /// Ind is an int here, unlike the short Ind used by most members. A short Ind variable from
        /// another call cannot be passed by ref. ReadValue below uses the same types.
        /// </summary>
        [DispId(1610809871)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteValue([In()] int XC_Code, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Data, [In()] [Out()] ref int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        
        [DispId(1610809872)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadValue([In()] int XC_Code, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Data, [In()] [Out()] ref int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        
        /// <summary>
        /// Takes an int word by value and returns a Flag.
        /// </summary>
        [DispId(1610809873)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        Flag WordDecode([In()] int WordValue);
        
        /// <summary>
        /// Master defaults to (short)5 when omitted, while Pwr has no declared default.
        /// </summary>
        [DispId(1610809884)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_Phone([In()] [MarshalAs(UnmanagedType.BStr)] string NPhone, [In()] [Out()] ref short Activity, [In()] [Out()] ref int VAddress, [In()] [Out()] ref short Svr, [In()] [Out()] [Optional()] [DefaultParameterValue((short)5)] ref short Master, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// MasterHP is a bool here but a short in CheckPhone, ReadPhone and DeleteAllPhone, so a
        /// single variable cannot serve all of these calls.
        /// </summary>
        [DispId(1610809885)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteGsmLog([In()] int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr, [In()] [Out()] [Optional()] ref bool MasterHP);
        
        /// <summary>
        /// NumLog defaults to 65535 when omitted. That value fits because NumLog is an int, though
        /// it would not fit in a short.
        /// </summary>
        [DispId(1610809886)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadGsmLog([In()] int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr, [In()] [Out()] [Optional()] ref bool MasterHP, [In()] [Out()] [Optional()] [DefaultParameterValue(65535)] ref int NumLog);
        
        /// <summary>
        /// MasterHP is a short with a declared default of 0, and Ind is an int in/out.
        /// </summary>
        [DispId(1610809887)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CheckPhone([In()] [MarshalAs(UnmanagedType.BStr)] string NPhone, [In()] [Out()] ref int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue((short)0)] ref short MasterHP);
        
        [DispId(1610809888)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadPhone([In()] int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue((short)0)] ref short MasterHP);
        
        [DispId(1610809889)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteAllPhone([In()] int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue((short)0)] ref short MasterHP);
        
        /// <summary>
        /// MyMonth is an optional byte. MyYear and RootData are optional strings, so only the file
        /// name is required.
        /// </summary>
        [DispId(1610809890)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Log_Show([In()] [MarshalAs(UnmanagedType.BStr)] string NameFile, [In()] [Out()] [Optional()] ref byte MyMonth, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string MyYear, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string RootData);
        
        /// <summary>
        /// Same strings as Send_SMS plus an in/out Ind placed between Msg and Srv.
        /// </summary>
        [DispId(1610809898)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Send_SMS_HP([In()] [MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes an int and returns an int. IntegertoWord below has the same shape.
        /// </summary>
        [DispId(1610809909)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int WordToInteger([In()] int Valore);
        
        [DispId(1610809910)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int IntegertoWord([In()] int Value);
        
        /// <summary>
        /// Like Enabled_Phone with an extra in/out TimeFrame short, and Master again defaults to 5.
        /// </summary>
        [DispId(1610809921)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_PhonePass([In()] [MarshalAs(UnmanagedType.BStr)] string NPhone, [In()] [Out()] ref short Activity, [In()] [Out()] ref short TimeFrame, [In()] [Out()] ref int VAddress, [In()] [Out()] ref short Svr, [In()] [Out()] [Optional()] [DefaultParameterValue((short)5)] ref short Master, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is an int in/out here, and Pwr declares an empty-string default.
        /// </summary>
        [DispId(1610809932)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Band([In()] short NBand, [In()] [Out()] ref int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        
        [DispId(1610809933)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Band([In()] short NBand, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In()] [Out()] ref short Address, [In()] [Out()] ref short Svr, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master is by value. Line, Ballast and Value are in/out shorts. DALI_OnOff_Group is
        /// identical except that Group replaces Ballast.
        /// </summary>
        [DispId(1610809944)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_OnOff_Ballast([In()] short Master, [In()] [Out()] ref short Line, [In()] [Out()] ref short Ballast, [In()] [Out()] ref short Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        
        [DispId(1610809945)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_OnOff_Group([In()] short Master, [In()] [Out()] ref short Line, [In()] [Out()] ref short Group, [In()] [Out()] ref short Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        
        /// <summary>
        /// level and Fade are bytes, so each is limited to 0 through 255.
        /// </summary>
        [DispId(1610809946)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Ballast([In()] short Master, [In()] [Out()] ref short Line, [In()] [Out()] ref short Ballast, [In()] [Out()] ref byte level, [In()] [Out()] ref byte Fade, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        
        [DispId(1610809947)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Group([In()] short Master, [In()] [Out()] ref short Line, [In()] [Out()] ref short Group, [In()] [Out()] ref byte level, [In()] [Out()] ref byte Fade, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        
        /// <summary>
        /// Both scene arrays are System.Array passed by reference, so the component may hand back
        /// different array instances.
        /// </summary>
        [DispId(1610809948)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Go_To_Scene([In()] short Master, [In()] [Out()] ref System.Array SceneL1, [In()] [Out()] ref System.Array SceneL2, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        
        [DispId(1610809949)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadStatusDALI([In()] short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// All five parameters are by reference, including the bool PacWrite, so each needs a
        /// variable. Cmd is an int here.
        /// </summary>
        [DispId(1610809968)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FillPacket([In()] [Out()] ref short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref bool PacWrite, [In()] [Out()] ref int Cmd, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string subCmd);
        
        /// <summary>
        /// Value is an int in/out, and Pwr declares an empty-string default. Read_Digital_AV below
        /// drops Value and Pwr.
        /// </summary>
        [DispId(1610809979)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Digital_AV([In()] short Master, [In()] [Out()] ref short Zone, [In()] [Out()] ref int Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        
        [DispId(1610809980)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Digital_AV([In()] short Master, [In()] [Out()] ref short Zone, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Command is an in/out short between Zone and Value.
        /// </summary>
        [DispId(1610809981)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Analog_AV([In()] short Master, [In()] [Out()] ref short Zone, [In()] [Out()] ref short Command, [In()] [Out()] ref int Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        
        [DispId(1610809982)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Analog_AV([In()] short Master, [In()] [Out()] ref short Zone, [In()] [Out()] ref short Command, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        [DispId(1610809983)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Scenery_AV([In()] short Master, [In()] [Out()] ref short Scenery, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        
        /// <summary>
        /// IR_Command is a by-reference System.Array and may be replaced on return.
        /// </summary>
        [DispId(1610809984)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void IR_Command_AV([In()] short Master, [In()] [Out()] ref System.Array IR_Command, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        
        [DispId(1610809995)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Reset_AV([In()] short Master, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        
        /// <summary>
        /// Returns an int from a short CPU address, and also hands back Master and Node by
        /// reference.
        /// </summary>
        [DispId(1610810011)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int VirtualCpu_Address([In()] short CPU_Address, [In()] [Out()] ref short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Value is optional yet by value, with an empty-string default, so StandbySvr() sends ""
        /// and an unused Code.
        /// </summary>
        [DispId(1610810014)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool StandbySvr([In()] [Optional()] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        [DispId(1610810025)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Status([In()] short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Bit is a byte and Value a bool, both in/out, so the component may change which bit or
        /// value the caller sees afterwards.
        /// </summary>
        [DispId(1610810041)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int WriteBit([In()] int Register, [In()] [Out()] ref byte Bit, [In()] [Out()] ref bool Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Cmd is a short here, whereas FillPacket uses an int Cmd. A value above 32767 kept from
        /// FillPacket wraps when narrowed. Pwr declares its own non-empty default.
        /// </summary>
        [DispId(1610810055)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SendFillPacked([In()] short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] ref short Cmd, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In()] [Out()] ref bool SendWrite, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("pippo")] ref string Pwr);
        
        [DispId(1610810066)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SendEnabled([In()] short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        
        /// <summary>
        /// Attachment defaults to an empty string when omitted. Subject and Msg are required in/out
        /// strings.
        /// </summary>
        [DispId(1610810084)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Service_Email([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Subject, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Attachment, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610810095)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_BandPhonePass([In()] short Master, [In()] [Out()] ref short NBand, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        
        /// <summary>
        /// The start and stop hour and minute strings are all required and in/out, so four string
        /// variables are needed. Read_BandPhonePass above takes the same Master, NBand, Ind and
        /// Srv.
        /// </summary>
        [DispId(1610810096)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_BandPhonePass([In()] short Master, [In()] [Out()] ref short NBand, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
    }
}
