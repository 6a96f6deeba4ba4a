/*
 * Declares the managed view of an existing COM automation interface, so .NET code can call into a
 * native object through the runtime's COM interop layer. The interface holds no state and no logic
 * of its own; each call is forwarded to the object behind it. Inputs are usually passed by value,
 * while the other arguments are [In, Out] refs that the object can read and overwrite. Strings are
 * marshaled as BSTRs, and failures reported as HRESULTs reach the caller as exceptions.
 */
namespace Drive_Xcomm {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// ComImport and Guid give the IID the runtime requests through QueryInterface when a COM
    /// object is cast to this type. No InterfaceType attribute is present, so the interface is
    /// treated as dual: early-bound calls go through vtable slots taken from declaration order, and
    /// late-bound calls go through IDispatch using the DispIds. Never reorder, insert or remove
    /// members. If a slot shifts, every later call runs a different native method than the one
    /// named.
    /// </summary>
    [ComImport()]
    [Guid("907B31AF-DF11-475C-A397-927E3A9A1231")]
    [TypeLibType(((short)(16)))]
    public interface XComm___v71 {
        /// <summary>
        /// DisabledServer is the only property. Its getter and setter are two separate calls into
        /// the object that share one DispId. Its bool crosses as a VARIANT_BOOL, which is the COM
        /// interop default for bool.
        /// </summary>
        [DispId(1745027072)]
        bool DisabledServer {
            // InternalCall means the accessor has no managed body. The runtime supplies a stub
            // that forwards the call to the native object, and the same attribute marks every
            // method below.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            get;
            // [param: In] on the setter's implicit value parameter makes it one-way. The new value
            // is copied to the object and nothing is copied back.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// NCard goes in by value. Activity, VAddress and Svr are [In, Out] refs, so after the call
        /// the caller's variables hold whatever the object left in them. Pwr and Delay are
        /// optional. Because the interface is ComImport, C# also lets callers omit ref on the other
        /// arguments; the compiler then passes temporaries, and any written-back values are
        /// dropped.
        /// </summary>
        [DispId(1610809350)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_Card(
                    [In()] int NCard, 
                    [In()] [Out()] ref short Activity, 
                    [In()] [Out()] ref int VAddress, 
                    [In()] [Out()] ref short Svr, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, 
                    [In()] [Out()] [Optional()] ref short Delay);
        
        /// <summary>
        /// ReadCard returns nothing, so Svr and Pwr are the only ways data comes back. VAddress is
        /// an int here, the same type as Enabled_Card's ref VAddress, so an int variable can be
        /// reused without a cast.
        /// </summary>
        [DispId(1610809351)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadCard(
                    [In()] int VAddress, 
                    [In()] [Out()] ref short Svr, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// ConnectSRV and ConnectWS take no arguments and report through their bool result alone.
        /// These members are not marked PreserveSig, so a failing HRESULT from the object is raised
        /// as an exception and never turns into a false return.
        /// </summary>
        [DispId(1610809352)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ConnectSRV();
        
        [DispId(1610809353)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ConnectWS();
        
        /// <summary>
        /// PhoneNumber is one-way, but Msg, Srv and Pwr are all required refs. Unlike in
        /// Enabled_Card, Pwr carries no [Optional] here, so C# callers must supply it. Msg can come
        /// back as a different string than the one passed.
        /// </summary>
        [DispId(1610809359)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Send_SMS(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string PhoneNumber, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Send_E_Mail has exactly the same parameter shape as Send_SMS, with Address in the first
        /// position. The DispIds differ, so late-bound callers reach two distinct members even
        /// though the marshaling is identical.
        /// </summary>
        [DispId(1610809360)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Send_E_Mail(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Address, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Send_Fax repeats the same shape. A null managed string crosses as a null BSTR pointer,
        /// while "" crosses as an allocated zero-length BSTR. A caller switching between the two is
        /// therefore passing different values to the object.
        /// </summary>
        [DispId(1610809361)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Send_Fax(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string FaxNumber, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// The return value is marshaled as UnmanagedType.Struct, meaning a VARIANT unpacked into
        /// object. Its runtime type depends on the variant type the object sets: VT_I2 arrives as a
        /// boxed short, VT_BSTR as string, and VT_EMPTY as null. Check the type before casting.
        /// </summary>
        [DispId(1610809367)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object LocalVoice(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Msg, 
                    [In()] [Out()] [Optional()] ref short Voice);
        
        /// <summary>
        /// VoiceOnTheNet has the same signature as LocalVoice and also returns a VARIANT as object.
        /// Voice is an optional ref short, so a value the object writes into it reaches the caller
        /// only when a real variable is passed.
        /// </summary>
        [DispId(1610809368)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object VoiceOnTheNet(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Msg, 
                    [In()] [Out()] [Optional()] ref short Voice);
        
        /// <summary>
        /// IP goes one-way, while Port, Msg and the optional Srv are refs. Port is an int rather
        /// than a short: a port such as 50000 fits in an int but would overflow the short range of
        /// -32768..32767.
        /// </summary>
        [DispId(1610809375)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object WriteSocket(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string IP, 
                    [In()] [Out()] ref int Port, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, 
                    [In()] [Out()] [Optional()] ref short Srv);
        
        /// <summary>
        /// One BSTR goes in and one comes back. The marshaler converts the returned BSTR into a
        /// managed string and frees the native copy, so the caller has nothing to release.
        /// </summary>
        [DispId(1610809382)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SendPassword([In()] [MarshalAs(UnmanagedType.BStr)] string Pass);
        
        /// <summary>
        /// VAddress is a short here, while ReadCard and ReadLogCard take an int. An int address
        /// must be narrowed with a cast, and values outside -32768..32767 do not survive: 40000
        /// cast unchecked becomes -25536.
        /// </summary>
        [DispId(1610809389)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadNumTransAux(
                    [In()] short VAddress, 
                    [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Srv is a ref int here, not the ref short used by most members. A C# caller needs an int
        /// variable, because passing a short variable by ref does not compile.
        /// </summary>
        [DispId(1610809390)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadLogCard(
                    [In()] int VAddress, 
                    [In()] [Out()] ref int Srv);
        
        /// <summary>
        /// Srv is again a ref int, and Pwr is a required ref with no [Optional]. Every argument
        /// after VAddress is written back to the caller.
        /// </summary>
        [DispId(1610809391)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteAllMemoryAux(
                    [In()] int VAddress, 
                    [In()] [Out()] ref int Srv, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// MaxSrv, MaxPlc and MaxEny take no arguments and return a short directly. With no Srv
        /// parameter, a failure shows up only as an exception from the HRESULT.
        /// </summary>
        [DispId(1610809399)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short MaxSrv();
        
        [DispId(1610809400)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short MaxPlc();
        
        /// <summary>
        /// Ind goes in by value, and only Srv is returned through a ref. The result is an int,
        /// wider than either parameter.
        /// </summary>
        [DispId(1610809401)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int PlcType(
                    [In()] short Ind, 
                    [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Only Address is passed by value. Ind and Srv are required refs, while ShortDt, Value and
        /// Code are optional; ShortDt, like every bool here, crosses as a VARIANT_BOOL.
        /// </summary>
        [DispId(1610809402)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int DT(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Address, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] ref bool ShortDt, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address is a short by value here, while DT takes a BSTR Address. The result comes back
        /// as a BSTR converted to a managed string.
        /// </summary>
        [DispId(1610809403)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK0(
                    [In()] short Address, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// PLC_IN and PLC_OUT have identical signatures with a bool result. A BSTR Address goes in,
        /// and the shorts Ind and Srv are refs.
        /// </summary>
        [DispId(1610809406)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool PLC_IN(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Address, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv);
        
        [DispId(1610809407)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool PLC_OUT(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Address, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// The signature matches WY exactly: a bool result, required refs Ind and Srv, and optional
        /// BSTR refs Value and Code.
        /// </summary>
        [DispId(1610809410)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool WR(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Address, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// The result is an int rather than a bool. Value and Code are optional trailing refs.
        /// </summary>
        [DispId(1610809411)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int SV(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Address, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// This has the same leading three parameters as SV but lacks the optional Value and Code
        /// pair.
        /// </summary>
        [DispId(1610809412)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int EV(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Address, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Unlike WK0, this signature has no Srv. Its second argument is therefore the optional
        /// Value, so an argument list written for WK0 does not carry over by position.
        /// </summary>
        [DispId(1610809413)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK1(
                    [In()] short Address, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address goes in as a BSTR, and Ind and Srv are required refs with a bool result. MY
        /// below has the same start plus two optional strings.
        /// </summary>
        [DispId(1610809414)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool MX(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Address, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Value and Code are optional, so calls that need only the first three arguments compile
        /// as they do for MX.
        /// </summary>
        [DispId(1610809415)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool MY(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Address, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address is a short by value here, unlike the BSTR Address of MX and MY. Passing a string
        /// where this expects a number does not compile.
        /// </summary>
        [DispId(1610809416)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool IH(
                    [In()] short Address, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// This extends IH with optional Value and Code refs. Address stays a short by value.
        /// </summary>
        [DispId(1610809417)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool OH(
                    [In()] short Address, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// The shape is the same as WR and WY: a BSTR Address, refs Ind and Srv, optional Value and
        /// Code, and a bool result.
        /// </summary>
        [DispId(1610809420)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool WL(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Address, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// The parameter list and int result match DT exactly, and only the DispId differs. Check
        /// which DispId a caller actually needs before swapping one call for the other.
        /// </summary>
        [DispId(1610809421)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int LDT(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Address, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] ref bool ShortDt, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// The first parameter is Ind by value, and Srv is a required ref. Value and Code are
        /// optional.
        /// </summary>
        [DispId(1610809422)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool K0(
                    [In()] short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Unlike K0 there is no Srv, so the second argument is already the optional Value.
        /// </summary>
        [DispId(1610809423)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool K1(
                    [In()] short Ind, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Point goes in by value, and Value and Code are optional refs. The BSTR result is
        /// returned separately from anything written into those refs.
        /// </summary>
        [DispId(1610809439)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DataPoint(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Point, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// This takes a single one-way BSTR and returns a BSTR. There is no Srv or Ind channel.
        /// </summary>
        [DispId(1610809455)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string Send_Log([In()] [MarshalAs(UnmanagedType.BStr)] string Msg);
        
        [DispId(1610809463)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short MaxEny();
        
        /// <summary>
        /// Ind goes in by value and Srv comes back by ref, with a BSTR result. The shape matches
        /// CounterIn1 through CounterIn3.
        /// </summary>
        [DispId(1610809472)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EnergyData(
                    [In()] short Ind, 
                    [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Here Value is a one-way BSTR by value, while many other members take Value as a ref. Ind
        /// and Srv are required refs, and Code is optional.
        /// </summary>
        [DispId(1610809473)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string AuxEnergy(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Value, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// A short goes in by value and a short comes back as the result, with Srv as a ref.
        /// Compare VirtualAddress, which takes a short and returns an int.
        /// </summary>
        [DispId(1610809474)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short CPU_Address(
                    [In()] short Address, 
                    [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Num_card goes in by value. The level, Data and Ora refs are required, and XData1 and
        /// XData2 are optional. The result is a short, separate from the six strings.
        /// </summary>
        [DispId(1610809482)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short Local_card(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Num_card, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string level, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Data, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Ora, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string XData1, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string XData2);
        
        /// <summary>
        /// Inizio and Fine are string refs. Address and Svr are required short refs, and Pwr is
        /// optional. Set_Band further down has the same parameter shape.
        /// </summary>
        [DispId(1610809483)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Fasce(
                    [In()] short Num_Fascia, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Inizio, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Fine, 
                    [In()] [Out()] ref short Address, 
                    [In()] [Out()] ref short Svr, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Code is an int by value, Srv is a required ref, and Data is an optional string ref.
        /// </summary>
        [DispId(1610809491)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Busy(
                    [In()] int Code, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Data);
        
        /// <summary>
        /// Here NameFile is passed one-way, while VideoCapture and MyVideo take NameFile as a ref
        /// that can be rewritten. Srv is optional.
        /// </summary>
        [DispId(1610809492)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FrameCapture(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string NameFile, 
                    [In()] [Out()] [Optional()] ref short Srv);
        
        /// <summary>
        /// TimeRecorder is a short by value. NameFile is a ref, so the caller's string can be
        /// replaced on return.
        /// </summary>
        [DispId(1610809493)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void VideoCapture(
                    [In()] short TimeRecorder, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string NameFile, 
                    [In()] [Out()] [Optional()] ref short Srv);
        
        /// <summary>
        /// SetUpperLimit and SetLowerLimit have identical shapes: a short Value by value and an
        /// optional Srv ref.
        /// </summary>
        [DispId(1610809494)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetUpperLimit(
                    [In()] short Value, 
                    [In()] [Out()] [Optional()] ref short Srv);
        
        [DispId(1610809495)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetLowerLimit(
                    [In()] short Value, 
                    [In()] [Out()] [Optional()] ref short Srv);
        
        /// <summary>
        /// Destination is an int by value, and NameFile is a ref string. Srv is optional.
        /// </summary>
        [DispId(1610809496)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void MyVideo(
                    [In()] int Destination, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string NameFile, 
                    [In()] [Out()] [Optional()] ref short Srv);
        
        /// <summary>
        /// A short goes in and an int comes back. The result can therefore hold values beyond
        /// -32768..32767, which CPU_Address's short result cannot.
        /// </summary>
        [DispId(1610809502)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int VirtualAddress(
                    [In()] short CPU_Address, 
                    [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// The result is a float, which is single precision and holds about seven significant
        /// digits. Process is an int by value, and Srv is a ref.
        /// </summary>
        [DispId(1610809507)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        float TaskTime(
                    [In()] int Process, 
                    [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// One BSTR goes in and one comes back, with no status ref. SysCnfAux and SysCnfPlc add an
        /// optional Value ref to this shape.
        /// </summary>
        [DispId(1610809508)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnf([In()] [MarshalAs(UnmanagedType.BStr)] string Command);
        
        /// <summary>
        /// Address is a short by value, and Ind and Srv are refs, with a BSTR result. MEV extends
        /// the same start with optional Value and Code.
        /// </summary>
        [DispId(1610809521)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MSV(
                    [In()] short Address, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// MEV is MSV's signature with two optional string refs added at the end.
        /// </summary>
        [DispId(1610809522)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MEV(
                    [In()] short Address, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Pwr is a required ref here, not optional, so every C# caller must pass a string for it.
        /// </summary>
        [DispId(1610809530)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetInput(
                    [In()] short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// ValueLed is a short by value, and ValueBuzzer is a ref short. Ind and Srv are refs, and
        /// Pwr is required.
        /// </summary>
        [DispId(1610809538)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetLedPRX(
                    [In()] short ValueLed, 
                    [In()] [Out()] ref short ValueBuzzer, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Num_Inp goes in by value. Ind, Srv and Pwr are all required refs.
        /// </summary>
        [DispId(1610809546)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetOneInput(
                    [In()] short Num_Inp, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// WriteDSPBuzzer and WriteDSPBackLight have identical shapes. Value is a one-way BSTR,
        /// while TimeOFF, Ind and Srv are short refs, and Pwr is optional.
        /// </summary>
        [DispId(1610809554)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPBuzzer(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Value, 
                    [In()] [Out()] ref short TimeOFF, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809555)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPBackLight(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Value, 
                    [In()] [Out()] ref short TimeOFF, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// After Msg come eight ref shorts in the order Num_Line, LineMode, BuzzMode, BuzzTime,
        /// LedMode, LedTime, Ind, Srv, and then Pwr, which is optional. All eight have the same
        /// type, so two of them swapped in a positional call still compile and send the wrong
        /// values.
        /// </summary>
        [DispId(1610809556)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DSPWriteMsg(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Msg, 
                    [In()] [Out()] ref short Num_Line, 
                    [In()] [Out()] ref short LineMode, 
                    [In()] [Out()] ref short BuzzMode, 
                    [In()] [Out()] ref short BuzzTime, 
                    [In()] [Out()] ref short LedMode, 
                    [In()] [Out()] ref short LedTime, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Num_Line is gone here. The lines come as MsgL1 by value and MsgL2 and MsgL3 as refs,
        /// followed by the same six-short block as DSPWriteMsg, ending in Ind and Srv.
        /// </summary>
        [DispId(1610809557)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DSPWrite3Msg(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string MsgL1, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL2, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL3, 
                    [In()] [Out()] ref short LineMode, 
                    [In()] [Out()] ref short BuzzMode, 
                    [In()] [Out()] ref short BuzzTime, 
                    [In()] [Out()] ref short LedMode, 
                    [In()] [Out()] ref short LedTime, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// This adds MsgL4 as a ref, for twelve parameters in all. The trailing short refs keep
        /// DSPWrite3Msg's order.
        /// </summary>
        [DispId(1610809558)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DSPWrite4Msg(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string MsgL1, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL2, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL3, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL4, 
                    [In()] [Out()] ref short LineMode, 
                    [In()] [Out()] ref short BuzzMode, 
                    [In()] [Out()] ref short BuzzTime, 
                    [In()] [Out()] ref short LedMode, 
                    [In()] [Out()] ref short LedTime, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind goes in by value. Srv is required, and Pwr is optional.
        /// </summary>
        [DispId(1610809559)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDisplay(
                    [In()] short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Button is a short by value. Ind and Srv are required refs, and Pwr is optional.
        /// </summary>
        [DispId(1610809567)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetButtonDSP(
                    [In()] short Button, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// SysCnfAux and SysCnfPlc have identical signatures: a one-way Command string, an optional
        /// Value ref, and a BSTR result.
        /// </summary>
        [DispId(1610809584)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfAux(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Command, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        [DispId(1610809585)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfPlc(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Command, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// This takes a single one-way BSTR and has no result or status ref, so the only sign of
        /// failure is an exception.
        /// </summary>
        [DispId(1610809586)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ProcessName([In()] [MarshalAs(UnmanagedType.BStr)] string Name);
        
        /// <summary>
        /// Nothing goes in by value: WordOut, Ind and Srv are all refs, and Pwr is optional.
        /// </summary>
        [DispId(1610809594)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetAllOutput(
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string WordOut, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Code is an int by value. Value comes before Pwr, so a positional caller must supply
        /// Value to reach Pwr, or else name the argument.
        /// </summary>
        [DispId(1610809595)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SubCode(
                    [In()] int Code, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Value is a short by value here. Ind and Srv are required refs, and Pwr is optional.
        /// </summary>
        [DispId(1610809596)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadLogCassaforte(
                    [In()] short Value, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// CodeImp goes in by value, and then int, short and string refs follow in a mixed order,
        /// ending in the optional ints Data1 and Data2. The BSTR result is separate from all nine
        /// arguments.
        /// </summary>
        [DispId(1610809618)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WriteCard(
                    [In()] int CodeImp, 
                    [In()] [Out()] ref int CardNum, 
                    [In()] [Out()] ref short level, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string FlagControl, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string DateScad, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string HourScad, 
                    [In()] [Out()] ref short Timeframes, 
                    [In()] [Out()] [Optional()] ref int Data1, 
                    [In()] [Out()] [Optional()] ref int Data2);
        
        /// <summary>
        /// CodeB and LivB come after Pwr. Reaching them positionally means passing Pwr too; named
        /// arguments avoid that.
        /// </summary>
        [DispId(1610809627)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteValidCode(
                    [In()] int CodeA, 
                    [In()] [Out()] ref short LivA, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, 
                    [In()] [Out()] [Optional()] ref int CodeB, 
                    [In()] [Out()] [Optional()] ref short LivB);
        
        /// <summary>
        /// Address, the value1 and value2 refs, Ind and Srv are required, and Code plus value3 to
        /// Value8 are optional. C# named arguments are case-sensitive, so they must match value3
        /// but Value4 exactly as written.
        /// </summary>
        [DispId(1610809638)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MDT(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Address, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string value1, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string value2, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string value3, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value4, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value5, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value6, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value7, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value8);
        
        /// <summary>
        /// Value is an int by value. Ind and Srv are required, and Pwr is optional.
        /// </summary>
        [DispId(1610809647)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetOutPrx(
                    [In()] int Value, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// The shape is identical to WR and WL: a BSTR Address, refs Ind and Srv, optional Value
        /// and Code, and a bool result.
        /// </summary>
        [DispId(1610809662)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool WY(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Address, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// A one-way BSTR goes in and a byte comes back, so the result is always in 0..255.
        /// </summary>
        [DispId(1610809671)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        byte ByteDecode([In()] [MarshalAs(UnmanagedType.BStr)] string CodeByte);
        
        /// <summary>
        /// Value is a one-way BSTR. Ind and Srv are required refs, and Pwr is optional.
        /// </summary>
        [DispId(1610809680)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CommandScene(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Value, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind goes in by value and Srv comes back, with no other output. WriteDimmer takes a
        /// register and a value in addition.
        /// </summary>
        [DispId(1610809681)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDimmer(
                    [In()] short Ind, 
                    [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Register is a short by value, and Value is a ref short that the object may rewrite. Ind
        /// and Srv are refs, and Pwr is optional.
        /// </summary>
        [DispId(1610809682)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDimmer(
                    [In()] short Register, 
                    [In()] [Out()] ref short Value, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// StartServer and StartWorkstation take no arguments and return nothing, so failures
        /// surface only as exceptions.
        /// </summary>
        [DispId(1610809691)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void StartServer();
        
        [DispId(1610809692)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void StartWorkstation();
        
        /// <summary>
        /// myName is a one-way BSTR, and ISActive is a ref bool crossing as a VARIANT_BOOL. The int
        /// result comes back separately from that flag.
        /// </summary>
        [DispId(1610809693)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int SerchApp(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string myName, 
                    [In()] [Out()] ref bool ISActive);
        
        /// <summary>
        /// lForm is passed by ref as an IDispatch pointer. A managed object passed here is exposed
        /// through a COM callable wrapper, and because it is a ref the object may hand back a
        /// different reference.
        /// </summary>
        [DispId(1610809719)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void LockMouse(
                    [In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object lForm);
        
        /// <summary>
        /// UnlockMouse takes no arguments and returns nothing.
        /// </summary>
        [DispId(1610809720)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void UnlockMouse();
        
        /// <summary>
        /// Flag is a short by value here; it is not the Flag type returned by HP_ReadIO. Srv is a
        /// ref, Value is optional, and the result is a bool.
        /// </summary>
        [DispId(1610809737)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool Ext_Process_Flag(
                    [In()] short Flag, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// WriteEnabledCnfDSP and WriteDSPSetting have the same shape: a one-way BSTR, required Ind
        /// and Srv refs, and an optional Pwr.
        /// </summary>
        [DispId(1610809746)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteEnabledCnfDSP(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Value, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809747)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPSetting(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Code, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Cmd is a one-way BSTR, Id and Srv are required short refs, and Value is optional.
        /// </summary>
        [DispId(1610809756)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void MultimediaPlayer(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Cmd, 
                    [In()] [Out()] ref short Id, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// key is a short by value. The four string refs name1, name2, nameValue and Value are all
        /// required, and a separate BSTR result comes back.
        /// </summary>
        [DispId(1610809758)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IntSyswin(
                    [In()] short key, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string name1, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string name2, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string nameValue, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// CounterIn1, CounterIn2 and CounterIn3 have identical signatures and differ only by
        /// DispId. Each takes Ind by value, returns Srv by ref, and gives a BSTR result.
        /// </summary>
        [DispId(1610809768)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn1(
                    [In()] short Ind, 
                    [In()] [Out()] ref short Srv);
        
        [DispId(1610809769)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn2(
                    [In()] short Ind, 
                    [In()] [Out()] ref short Srv);
        
        [DispId(1610809770)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn3(
                    [In()] short Ind, 
                    [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Like ReadDimmer, this takes Ind by value and returns only through Srv.
        /// </summary>
        [DispId(1610809771)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadCounter(
                    [In()] short Ind, 
                    [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// ObjVersion takes no arguments and returns a BSTR.
        /// </summary>
        [DispId(1610809772)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ObjVersion();
        
        /// <summary>
        /// When Value is omitted it takes its DefaultParameterValue of "", an empty string rather
        /// than null. Code is optional with no declared default. NumReg, Ind and Srv are required
        /// short refs.
        /// </summary>
        [DispId(1610809787)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int DTHP(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Address, 
                    [In()] [Out()] ref short NumReg, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address is a short by value, and Ind and Srv are refs.
        /// </summary>
        [DispId(1610809788)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        Flag HP_ReadIO(
                    [In()] short Address, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// The five refs Root, key, Section and nameValue, before Value, are required. Value
        /// defaults to "*" when omitted, a non-empty value that the object receives whenever the
        /// argument is left out.
        /// </summary>
        [DispId(1610809798)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string XML(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Registry, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Root, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string key, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Section, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string nameValue, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue("*")] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Buffer is an int by value, and Ind and Srv are refs. The result is a float.
        /// </summary>
        [DispId(1610809817)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        float BufferCount(
                    [In()] int Buffer, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Pause = 10 is a C# default that the compiler copies into each call site. Changing it
        /// here affects only callers that are recompiled.
        /// </summary>
        [DispId(1610809819)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CallFilter([In()] int Pause = 10);
        
        /// <summary>
        /// Index is a short by value. Ind and Srv are required refs, and Pwr is optional.
        /// </summary>
        [DispId(1610809830)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDaikinMode(
                    [In()] short Index, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Command is an int by value, and Value is a required string ref. HP_WriteConfiguration
        /// has the same leading parameters plus a required Pwr.
        /// </summary>
        [DispId(1610809841)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadConfiguration(
                    [In()] int Command, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Unlike the read counterpart, Pwr is a required ref here, so every call must provide it.
        /// </summary>
        [DispId(1610809842)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_WriteConfiguration(
                    [In()] int Command, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// DayWeek goes in by value first here, while HP_WriteChrono takes DayWeek as a ref near
        /// the end of its list.
        /// </summary>
        [DispId(1610809843)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadChrono(
                    [In()] short DayWeek, 
                    [In()] [Out()] ref short Master, 
                    [In()] [Out()] ref short Node, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// This has fifteen parameters. After Master come Node, Group, then Hour1 to Hour8,
        /// DayWeek, Ind and Srv, all ref short, and finally a required Pwr. Shifting any of those
        /// positions still compiles.
        /// </summary>
        [DispId(1610809844)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_WriteChrono(
                    [In()] short Master, 
                    [In()] [Out()] ref short Node, 
                    [In()] [Out()] ref short Group, 
                    [In()] [Out()] ref short Hour1, 
                    [In()] [Out()] ref short Hour2, 
                    [In()] [Out()] ref short Hour3, 
                    [In()] [Out()] ref short Hour4, 
                    [In()] [Out()] ref short Hour5, 
                    [In()] [Out()] ref short Hour6, 
                    [In()] [Out()] ref short Hour7, 
                    [In()] [Out()] ref short Hour8, 
                    [In()] [Out()] ref short DayWeek, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// After Num_Inp, MasterIO and SlaveIO are short refs and IS_Slave is a ref bool; Ind, Srv
        /// and Pwr are all required.
        /// </summary>
        [DispId(1610809845)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetOneInputIO(
                    [In()] short Num_Inp, 
                    [In()] [Out()] ref short MasterIO, 
                    [In()] [Out()] ref short SlaveIO, 
                    [In()] [Out()] ref bool IS_Slave, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Mode is a byte by value, and Channel, Value, Delay1, Delay2, Ind and Srv are required
        /// short refs. Attended is an optional bool, and Pwr defaults to "".
        /// </summary>
        [DispId(1610809856)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_SetValue(
                    [In()] byte Mode, 
                    [In()] [Out()] ref short Channel, 
                    [In()] [Out()] ref short Value, 
                    [In()] [Out()] ref short Delay1, 
                    [In()] [Out()] ref short Delay2, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] ref bool Attended, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// DMX_ReadValue and DMX_ReadDefaultValue have identical signatures: Mode by value, and
        /// Channel, Ind and Srv as refs.
        /// </summary>
        [DispId(1610809857)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_ReadValue(
                    [In()] byte Mode, 
                    [In()] [Out()] ref short Channel, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv);
        
        [DispId(1610809858)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_ReadDefaultValue(
                    [In()] byte Mode, 
                    [In()] [Out()] ref short Channel, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Value is a ref byte here, limited to 0..255, while DMX_SetValue takes Value as a ref
        /// short. Pwr defaults to "".
        /// </summary>
        [DispId(1610809859)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_WriteDefaultValue(
                    [In()] byte Mode, 
                    [In()] [Out()] ref short Channel, 
                    [In()] [Out()] ref byte Value, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind goes in by value, Srv is a ref, and Pwr defaults to "" when omitted.
        /// </summary>
        [DispId(1610809860)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_Reset(
                    [In()] short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// WriteValue and ReadValue have identical signatures. Ind is a ref int here rather than a
        /// short, so the caller needs an int variable.
        /// </summary>
        [DispId(1610809871)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteValue(
                    [In()] int XC_Code, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Data, 
                    [In()] [Out()] ref int Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809872)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadValue(
                    [In()] int XC_Code, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Data, 
                    [In()] [Out()] ref int Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// WordValue is an int by value and is the only argument.
        /// </summary>
        [DispId(1610809873)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        Flag WordDecode(
                    [In()] int WordValue);
        
        /// <summary>
        /// Master defaults to 5 when omitted, and it comes before Pwr, which is the reverse of the
        /// optional tail order in Enabled_Card.
        /// </summary>
        [DispId(1610809884)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_Phone(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string NPhone, 
                    [In()] [Out()] ref short Activity, 
                    [In()] [Out()] ref int VAddress, 
                    [In()] [Out()] ref short Svr, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue((short)5)] ref short Master, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// MasterHP is an optional ref bool with no declared default. Pwr defaults to "".
        /// </summary>
        [DispId(1610809885)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteGsmLog(
                    [In()] int Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, 
                    [In()] [Out()] [Optional()] ref bool MasterHP);
        
        /// <summary>
        /// NumLog defaults to 65535 when omitted. The value fits in the int parameter, though it
        /// would not fit in a short.
        /// </summary>
        [DispId(1610809886)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadGsmLog(
                    [In()] int Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, 
                    [In()] [Out()] [Optional()] ref bool MasterHP, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue(65535)] ref int NumLog);
        
        /// <summary>
        /// MasterHP is a ref short defaulting to 0 here, while the GSM log methods declare MasterHP
        /// as a ref bool. The same name needs different variable types.
        /// </summary>
        [DispId(1610809887)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CheckPhone(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string NPhone, 
                    [In()] [Out()] ref int Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue((short)0)] ref short MasterHP);
        
        /// <summary>
        /// ReadPhone and DeleteAllPhone share one shape: Ind as an int by value, Srv as a ref, and
        /// an optional short MasterHP defaulting to 0.
        /// </summary>
        [DispId(1610809888)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadPhone(
                    [In()] int Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue((short)0)] ref short MasterHP);
        
        [DispId(1610809889)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteAllPhone(
                    [In()] int Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue((short)0)] ref short MasterHP);
        
        /// <summary>
        /// MyMonth is an optional ref byte, while MyYear and RootData are optional string refs.
        /// Only NameFile is required.
        /// </summary>
        [DispId(1610809890)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Log_Show(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string NameFile, 
                    [In()] [Out()] [Optional()] ref byte MyMonth, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string MyYear, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string RootData);
        
        /// <summary>
        /// This is Send_SMS's shape with an extra Ind ref inserted between Msg and Srv. Send_SMS
        /// argument lists shift by one position and cannot be reused directly.
        /// </summary>
        [DispId(1610809898)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Send_SMS_HP(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string PhoneNumber, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// WordToInteger and IntegertoWord each take one int by value and return an int, with no
        /// status ref.
        /// </summary>
        [DispId(1610809909)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int WordToInteger(
                    [In()] int Valore);
        
        [DispId(1610809910)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int IntegertoWord(
                    [In()] int Value);
        
        /// <summary>
        /// This is Enabled_Phone's shape with TimeFrame inserted between Activity and VAddress,
        /// which shifts every later argument by one. Master again defaults to 5.
        /// </summary>
        [DispId(1610809921)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_PhonePass(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string NPhone, 
                    [In()] [Out()] ref short Activity, 
                    [In()] [Out()] ref short TimeFrame, 
                    [In()] [Out()] ref int VAddress, 
                    [In()] [Out()] ref short Svr, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue((short)5)] ref short Master, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// NBand is a short by value, Ind is a ref int, and Pwr defaults to "".
        /// </summary>
        [DispId(1610809932)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Band(
                    [In()] short NBand, 
                    [In()] [Out()] ref int Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// The parameter shape is identical to Set_Fasce, with StartHour and StopHour as the string
        /// refs and Pwr optional.
        /// </summary>
        [DispId(1610809933)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Band(
                    [In()] short NBand, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StartHour, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StopHour, 
                    [In()] [Out()] ref short Address, 
                    [In()] [Out()] ref short Svr, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// DALI_OnOff_Ballast and DALI_OnOff_Group differ only in Ballast versus Group as the third
        /// parameter. Master is by value, the rest are short refs, and Pwr defaults to "".
        /// </summary>
        [DispId(1610809944)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_OnOff_Ballast(
                    [In()] short Master, 
                    [In()] [Out()] ref short Line, 
                    [In()] [Out()] ref short Ballast, 
                    [In()] [Out()] ref short Value, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809945)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_OnOff_Group(
                    [In()] short Master, 
                    [In()] [Out()] ref short Line, 
                    [In()] [Out()] ref short Group, 
                    [In()] [Out()] ref short Value, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// The dimmer calls take level and Fade as ref bytes, limited to 0..255, where the on/off
        /// calls use a short Value.
        /// </summary>
        [DispId(1610809946)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Ballast(
                    [In()] short Master, 
                    [In()] [Out()] ref short Line, 
                    [In()] [Out()] ref short Ballast, 
                    [In()] [Out()] ref byte level, 
                    [In()] [Out()] ref byte Fade, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [DispId(1610809947)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Group(
                    [In()] short Master, 
                    [In()] [Out()] ref short Line, 
                    [In()] [Out()] ref short Group, 
                    [In()] [Out()] ref byte level, 
                    [In()] [Out()] ref byte Fade, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// SceneL1 and SceneL2 are ref System.Array values. The declaration fixes neither element
        /// type nor length, and the object may hand back different arrays.
        /// </summary>
        [DispId(1610809948)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Go_To_Scene(
                    [In()] short Master, 
                    [In()] [Out()] ref Array SceneL1, 
                    [In()] [Out()] ref Array SceneL2, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind goes in by value and Srv is the only output.
        /// </summary>
        [DispId(1610809949)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadStatusDALI(
                    [In()] short Ind, 
                    [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Every parameter is a ref, none is by value, and a BSTR result comes back. Cmd is a ref
        /// int here, while SendFillPacked declares Cmd as a ref short.
        /// </summary>
        [DispId(1610809968)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FillPacket(
                    [In()] [Out()] ref short Master, 
                    [In()] [Out()] ref short Node, 
                    [In()] [Out()] ref bool PacWrite, 
                    [In()] [Out()] ref int Cmd, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string subCmd);
        
        /// <summary>
        /// Value is a ref int, wider than the short Zone. Pwr defaults to "".
        /// </summary>
        [DispId(1610809979)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Digital_AV(
                    [In()] short Master, 
                    [In()] [Out()] ref short Zone, 
                    [In()] [Out()] ref int Value, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master goes in by value, and Zone, Ind and Srv are refs.
        /// </summary>
        [DispId(1610809980)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Digital_AV(
                    [In()] short Master, 
                    [In()] [Out()] ref short Zone, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Command and Value sit between Zone and Ind, and Value is a ref int. Pwr defaults to "".
        /// </summary>
        [DispId(1610809981)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Analog_AV(
                    [In()] short Master, 
                    [In()] [Out()] ref short Zone, 
                    [In()] [Out()] ref short Command, 
                    [In()] [Out()] ref int Value, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// This is Set_Analog_AV without Value and Pwr.
        /// </summary>
        [DispId(1610809982)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Analog_AV(
                    [In()] short Master, 
                    [In()] [Out()] ref short Zone, 
                    [In()] [Out()] ref short Command, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Scenery is a ref short after Master. Pwr defaults to "".
        /// </summary>
        [DispId(1610809983)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Scenery_AV(
                    [In()] short Master, 
                    [In()] [Out()] ref short Scenery, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// IR_Command is a ref System.Array, so its element type is not fixed by this declaration.
        /// </summary>
        [DispId(1610809984)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void IR_Command_AV(
                    [In()] short Master, 
                    [In()] [Out()] ref Array IR_Command, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master goes in by value, Ind and Srv are refs, and Pwr defaults to "".
        /// </summary>
        [DispId(1610809995)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Reset_AV(
                    [In()] short Master, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// A short CPU_Address goes in, Master, Node and Srv are refs, and the result is an int.
        /// </summary>
        [DispId(1610810011)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int VirtualCpu_Address(
                    [In()] short CPU_Address, 
                    [In()] [Out()] ref short Master, 
                    [In()] [Out()] ref short Node, 
                    [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Value is the only optional parameter passed by value rather than by ref, and it defaults
        /// to "". Code is an optional ref, and the result is a bool.
        /// </summary>
        [DispId(1610810014)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool StandbySvr(
                    [In()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] string Value, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Ind goes in by value and Srv is the only output.
        /// </summary>
        [DispId(1610810025)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Status(
                    [In()] short Ind, 
                    [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Register is an int by value, Bit is a ref byte, and Value is a ref bool. Code is
        /// optional, and the result is an int.
        /// </summary>
        [DispId(1610810041)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int WriteBit(
                    [In()] int Register, 
                    [In()] [Out()] ref byte Bit, 
                    [In()] [Out()] ref bool Value, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Cmd is a ref short here, unlike FillPacket's ref int. SendWrite is a ref bool. Pwr's
        /// declared default differs from the "" used by neighbouring members, so omitting it here
        /// sends that declared literal.
        /// </summary>
        [DispId(1610810055)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SendFillPacked(
                    [In()] short Master, 
                    [In()] [Out()] ref short Node, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] ref short Cmd, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string subCmd, 
                    [In()] [Out()] ref bool SendWrite, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue("pippo")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master goes in by value, Node, Ind and Srv are refs, and Pwr defaults to "".
        /// </summary>
        [DispId(1610810066)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SendEnabled(
                    [In()] short Master, 
                    [In()] [Out()] ref short Node, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Subject and Msg are required refs. Attachment defaults to "" and comes before the
        /// optional Pwr, so supplying Pwr positionally also requires Attachment.
        /// </summary>
        [DispId(1610810084)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Service_Email(
                    [In()] [MarshalAs(UnmanagedType.BStr)] string Address, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Subject, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Attachment, 
                    [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// NBand is a ref after Master, where Read_Band takes NBand by value. Pwr defaults to "".
        /// </summary>
        [DispId(1610810095)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_BandPhonePass(
                    [In()] short Master, 
                    [In()] [Out()] ref short NBand, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// The start and stop times each arrive as separate hour and minute strings, four required
        /// refs in all. Set_Band, by contrast, takes only StartHour and StopHour.
        /// </summary>
        [DispId(1610810096)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_BandPhonePass(
                    [In()] short Master, 
                    [In()] [Out()] ref short NBand, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StartHour, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StartMinute, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StopHour, 
                    [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StopMinute, 
                    [In()] [Out()] ref short Ind, 
                    [In()] [Out()] ref short Srv, 
                    [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
    }
}
