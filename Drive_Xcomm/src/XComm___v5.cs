/*
 * Declares a managed COM interop view of an external automation object, so .NET code can call the
 * object's methods and property through ordinary C# calls while the runtime forwards each one
 * across COM. Nothing here runs logic of its own. The caller gets a COM object, casts it to this
 * interface, and then calls members. Most members follow one shape: one or more leading in-only
 * arguments, then in/out ref arguments (commonly Ind, and Srv or Svr) that the component may
 * overwrite. Strings cross as BSTR, bool as VARIANT_BOOL, and a failing HRESULT comes back as a
 * COMException rather than as a return value.
 */
namespace Drive_Xcomm {
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    
    
    /// <summary>
    /// Casting a COM object to this interface makes the runtime call QueryInterface with this GUID.
    /// If the object does not answer to exactly this identifier, the cast throws
    /// InvalidCastException, so the value must stay identical to the one the component registers.
    /// </summary>
    [Guid("EAF38EB9-C8A4-4A3B-A506-7D28693713A2")]
    [ComImport()]
    [TypeLibType(((short)(16)))]
    public interface XComm___v5 {
        
        /// <summary>
        /// The getter and setter share one dispatch ID, which is how COM pairs a property's get and
        /// put. The bool crosses as VARIANT_BOOL in both directions.
        /// </summary>
        [DispId(1745027072)]
        bool DisabledServer {
            // InternalCall marks each accessor as having no C# body; the runtime routes the call
            // to the COM object behind the interface.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            get;
            // The value is marked In only, so the component receives the new setting but cannot
            // hand a changed value back through it.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// NCard is passed by value, while all five later arguments are in/out, so the caller's
        /// variables may hold different values after the call. Pwr and Delay are optional and carry
        /// no declared default. C# lets callers of COM interop methods omit ref at the call site,
        /// and the compiler then passes temporaries whose written-back values are lost.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809350)]
        void Enabled_Card(
                        [In()] int NCard, 
                        [In()] [Out()] ref short Activity, 
                        [In()] [Out()] ref int VAddress, 
                        [In()] [Out()] ref short Svr, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, 
                        [In()] [Out()] [Optional()] ref short Delay);
        
        /// <summary>
        /// VAddress is an int and is in-only here, unlike Enabled_Card where it is in/out. Only Svr
        /// and the optional Pwr can come back changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809351)]
        void ReadCard(
                        [In()] int VAddress, 
                        [In()] [Out()] ref short Svr, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// This method takes no arguments, and its bool result is the only value that comes back. A
        /// COM-level failure is raised as COMException, so a caller that checks only the bool will
        /// not see such failures unless it catches the exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809352)]
        bool ConnectSRV();
        
        /// <summary>
        /// This has the same shape as ConnectSRV but a separate dispatch ID, so the two calls are
        /// separate entries on the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809353)]
        bool ConnectWS();
        
        /// <summary>
        /// PhoneNumber is in-only, but Msg, Srv and Pwr are all in/out and required. A caller that
        /// needs the original Msg text afterwards must keep its own copy, because the component may
        /// rewrite it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809359)]
        void Send_SMS(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string PhoneNumber, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// This has the same parameter shape as Send_SMS: Address is sent unchanged, and Msg, Srv
        /// and Pwr may be written back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809360)]
        void Send_E_Mail(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string Address, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// This has the same four-argument shape as Send_SMS and Send_E_Mail, with FaxNumber as the
        /// only in-only argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809361)]
        void Send_Fax(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string FaxNumber, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// The result is marshalled as a VARIANT and arrives as object. The caller must test its
        /// runtime type before using it, because the signature does not fix what the component
        /// returns. Voice is optional and in/out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809367)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object LocalVoice(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string Msg, 
                        [In()] [Out()] [Optional()] ref short Voice);
        
        /// <summary>
        /// The signature matches LocalVoice exactly, including the VARIANT result and the optional
        /// in/out Voice, but the dispatch ID differs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809368)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object VoiceOnTheNet(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string Msg, 
                        [In()] [Out()] [Optional()] ref short Voice);
        
        /// <summary>
        /// IP is in-only, while Port, Msg and the optional Srv are in/out. A caller that reuses its
        /// Port variable for a second call must reset it if the component may change it. The result
        /// is a VARIANT surfaced as object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809375)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object WriteSocket(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string IP, 
                        [In()] [Out()] ref int Port, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, 
                        [In()] [Out()] [Optional()] ref short Srv);
        
        /// <summary>
        /// The string goes in as a BSTR and a separate BSTR comes back as the result. The argument
        /// is not ref, so the caller's string variable is never replaced by this call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809382)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SendPassword([In()] [MarshalAs(UnmanagedType.BStr)] string Pass);
        
        /// <summary>
        /// VAddress is a short here, while ReadCard and ReadLogCard take an int. Narrowing an int
        /// with an unchecked cast wraps, so (short)40000 reaches the component as -25536.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809389)]
        void ReadNumTransAux(
                        [In()] short VAddress, 
                        [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Srv is an int here, while most members use short. A ref argument must be a variable of
        /// exactly that type, so a short Srv variable used elsewhere cannot be passed here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809390)]
        void ReadLogCard(
                        [In()] int VAddress, 
                        [In()] [Out()] ref int Srv);
        
        /// <summary>
        /// Srv is an int as in ReadLogCard, and Pwr is required rather than optional. Every caller
        /// must therefore supply a string variable for it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809391)]
        void DeleteAllMemoryAux(
                        [In()] int VAddress, 
                        [In()] [Out()] ref int Srv, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// The count comes back as a 16-bit short, so the largest value it can report is 32767.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809399)]
        short MaxSrv();
        
        /// <summary>
        /// This returns a short with no arguments, in the same form as MaxSrv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809400)]
        short MaxPlc();
        
        /// <summary>
        /// Ind is in-only and Srv is in/out. The int result is the value of the call, while Srv may
        /// also change as a side channel.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809401)]
        int PlcType(
                        [In()] short Ind, 
                        [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Address is a string here, unlike the short addresses of WK0 and IH. ShortDt, Value and
        /// Code are optional in/out arguments, so a caller that passes them may find all three
        /// rewritten alongside the int result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809402)]
        int DT(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string Address, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] ref bool ShortDt, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address is a short, and the result is a BSTR string. Value and Code are optional in/out
        /// strings that follow the required Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809403)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK0(
                        [In()] short Address, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// This takes a string address plus in/out Ind and Srv and returns a bool result as
        /// VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809406)]
        bool PLC_IN(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string Address, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// The signature is identical to PLC_IN, so the two are told apart only by their dispatch
        /// IDs and vtable slots.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809407)]
        bool PLC_OUT(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string Address, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// This returns a bool. Unlike PLC_IN and PLC_OUT it accepts optional Value and Code
        /// strings after Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809410)]
        bool WR(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string Address, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// The parameter list is the same as WR, but the result is an int instead of a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809411)]
        int SV(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string Address, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// This has the same three parameters as PLC_IN but returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809412)]
        int EV(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string Address, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Unlike WK0, this has no Srv argument: only the short Address and the optional Value and
        /// Code cross over.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809413)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK1(
                        [In()] short Address, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// A string address plus in/out Ind and Srv go in, and a bool comes back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809414)]
        bool MX(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string Address, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// This extends the MX shape with optional in/out Value and Code strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809415)]
        bool MY(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string Address, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// The address is a short here, so string addresses such as those used by MX cannot be
        /// passed to it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809416)]
        bool IH(
                        [In()] short Address, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// This is the short-addressed counterpart of MY's shape, with optional Value and Code
        /// after Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809417)]
        bool OH(
                        [In()] short Address, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// This has the same five-argument shape as WR and returns a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809420)]
        bool WL(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string Address, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// The parameter list is identical to DT, including the optional ShortDt bool, and it also
        /// returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809421)]
        int LDT(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string Address, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] ref bool ShortDt, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Ind is in-only, and the bool result accompanies in/out Srv, Value and Code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809422)]
        bool K0(
                        [In()] short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// This is like K0 but without Srv, so only Value and Code can come back changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809423)]
        bool K1(
                        [In()] short Ind, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Point is in-only. The string result and the optional in/out Value and Code are the
        /// outputs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809439)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DataPoint(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string Point, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// A single in-only BSTR goes in and a BSTR comes back; neither argument is written back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809455)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string Send_Log([In()] [MarshalAs(UnmanagedType.BStr)] string Msg);
        
        /// <summary>
        /// This returns a short count with no arguments, as MaxSrv and MaxPlc do.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809463)]
        short MaxEny();
        
        /// <summary>
        /// Ind is in-only, and the string result comes back alongside a possibly rewritten Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809472)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EnergyData(
                        [In()] short Ind, 
                        [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Value is in-only here, while Ind, Srv and the optional Code are in/out, and a string is
        /// returned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809473)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string AuxEnergy(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string Value, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// A short Address goes in and a short comes back, so both stay within -32768 to 32767.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809474)]
        short CPU_Address(
                        [In()] short Address, 
                        [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Num_card is in-only, while level, Data and Ora are required in/out strings, so three
        /// string variables must be supplied. XData1 and XData2 are optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809482)]
        short Local_card(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string Num_card, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string level, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Data, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Ora, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string XData1, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string XData2);
        
        /// <summary>
        /// Num_Fascia is passed by value. Inizio, Fine, Address and Svr must be variables because
        /// the component may overwrite them, and Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809483)]
        void Set_Fasce(
                        [In()] short Num_Fascia, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Inizio, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Fine, 
                        [In()] [Out()] ref short Address, 
                        [In()] [Out()] ref short Svr, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Code is an int passed by value. Only Srv and the optional Data string may be written
        /// back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809491)]
        void Busy(
                        [In()] int Code, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Data);
        
        /// <summary>
        /// NameFile is in-only, and the only other argument, Srv, is optional. A call can therefore
        /// supply just the file name.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809492)]
        void FrameCapture(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string NameFile, 
                        [In()] [Out()] [Optional()] ref short Srv);
        
        /// <summary>
        /// TimeRecorder is passed by value, while NameFile is in/out, so the caller's file-name
        /// variable may hold a different string after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809493)]
        void VideoCapture(
                        [In()] short TimeRecorder, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string NameFile, 
                        [In()] [Out()] [Optional()] ref short Srv);
        
        /// <summary>
        /// Value is a short, so a caller holding an int must narrow it; an unchecked (short)70000
        /// wraps to 4464.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809494)]
        void SetUpperLimit(
                        [In()] short Value, 
                        [In()] [Out()] [Optional()] ref short Srv);
        
        /// <summary>
        /// This mirrors SetUpperLimit in shape, with a short Value and an optional in/out Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809495)]
        void SetLowerLimit(
                        [In()] short Value, 
                        [In()] [Out()] [Optional()] ref short Srv);
        
        /// <summary>
        /// Destination is an int by value, and NameFile is in/out as in VideoCapture.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809496)]
        void MyVideo(
                        [In()] int Destination, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string NameFile, 
                        [In()] [Out()] [Optional()] ref short Srv);
        
        /// <summary>
        /// A short goes in and an int comes back, so the result can exceed the short range of its
        /// input.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809502)]
        int VirtualAddress(
                        [In()] short CPU_Address, 
                        [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// The result is a 32-bit float, and Process is an int passed by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809507)]
        float TaskTime(
                        [In()] int Process, 
                        [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// A command string goes in and a string comes back; the command argument is never modified
        /// in the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809508)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnf([In()] [MarshalAs(UnmanagedType.BStr)] string Command);
        
        /// <summary>
        /// Address is a short, Ind and Srv are in/out, and a string is returned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809521)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MSV(
                        [In()] short Address, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// This is MSV's shape extended with optional Value and Code strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809522)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MEV(
                        [In()] short Address, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Pwr is required here, not optional, so every call must pass a string variable for it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809530)]
        void ResetInput(
                        [In()] short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// ValueLed is by value, but ValueBuzzer is in/out and required, as are Ind, Srv and Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809538)]
        void SetLedPRX(
                        [In()] short ValueLed, 
                        [In()] [Out()] ref short ValueBuzzer, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Num_Inp is by value, and Pwr is required as in ResetInput.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809546)]
        void ResetOneInput(
                        [In()] short Num_Inp, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Value is an in-only string. TimeOFF, Ind and Srv are in/out shorts, and Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809554)]
        void WriteDSPBuzzer(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string Value, 
                        [In()] [Out()] ref short TimeOFF, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// The signature matches WriteDSPBuzzer exactly and differs only in dispatch ID.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809555)]
        void WriteDSPBackLight(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string Value, 
                        [In()] [Out()] ref short TimeOFF, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Msg is the only in-only argument. The eight shorts after it are all required in/out, so
        /// each needs its own variable unless the compiler's ref omission for COM calls is used.
        /// Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809556)]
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
        /// Only MsgL1 is in-only. MsgL2 and MsgL3 are in/out like the mode and time shorts, so
        /// their strings may be replaced after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809557)]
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
        /// This adds MsgL4 to the DSPWrite3Msg shape; MsgL2 through MsgL4 are in/out and MsgL1 is
        /// not.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809558)]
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
        /// Ind is by value, and the only outputs are Srv and the optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809559)]
        void ReadDisplay(
                        [In()] short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Button is a short passed by value, followed by the in/out Ind, Srv and optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809567)]
        void ResetButtonDSP(
                        [In()] short Button, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Command is in-only, Value is optional and in/out, and a string is returned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809584)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfAux(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string Command, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// The signature is identical to SysCnfAux and differs only in dispatch ID.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809585)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfPlc(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string Command, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// This takes one in-only string and returns nothing, so the caller gets no result back
        /// from it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809586)]
        void ProcessName([In()] [MarshalAs(UnmanagedType.BStr)] string Name);
        
        /// <summary>
        /// Unlike most members, even the first argument, WordOut, is in/out. No argument here is
        /// guaranteed to be unchanged after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809594)]
        void SetAllOutput(
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string WordOut, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Code is an int by value, followed by in/out Ind and Srv and the optional Value and Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809595)]
        void SubCode(
                        [In()] int Code, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Value is a short by value, and Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809596)]
        void ReadLogCassaforte(
                        [In()] short Value, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// CodeImp is by value. CardNum is an in/out int, while level and Timeframes are in/out
        /// shorts, and the three date/hour/flag strings are in/out as well. Data1 and Data2 are
        /// optional ints, and the string result is a separate output.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809618)]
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
        /// Only CodeA is by value. The optional CodeB and LivB come after the optional Pwr, so
        /// supplying CodeB positionally requires supplying Pwr first, unless named arguments are
        /// used.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809627)]
        void WriteValidCode(
                        [In()] int CodeA, 
                        [In()] [Out()] ref short LivA, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, 
                        [In()] [Out()] [Optional()] ref int CodeB, 
                        [In()] [Out()] [Optional()] ref short LivB);
        
        /// <summary>
        /// Address is in-only, and value1, value2, Ind and Srv are required in/out. Seven optional
        /// strings follow, from Code to Value8, and the string result is separate from all of them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809638)]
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
        /// Value is an int by value, unlike the short values of SetUpperLimit and SetLowerLimit.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809647)]
        void SetOutPrx(
                        [In()] int Value, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// This has the same five-argument shape as WR and WL and returns a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809662)]
        bool WY(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string Address, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// The result is a byte, so whatever the component returns arrives as a value from 0 to
        /// 255.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809671)]
        byte ByteDecode([In()] [MarshalAs(UnmanagedType.BStr)] string CodeByte);
        
        /// <summary>
        /// Value is an in-only string, and Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809680)]
        void CommandScene(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string Value, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is by value, and only Srv comes back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809681)]
        void ReadDimmer(
                        [In()] short Ind, 
                        [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Register is by value, while Value, Ind and Srv are in/out and Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809682)]
        void WriteDimmer(
                        [In()] short Register, 
                        [In()] [Out()] ref short Value, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// This takes no arguments and returns nothing, so failure can only surface as a
        /// COMException.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809691)]
        void StartServer();
        
        /// <summary>
        /// This has the same empty signature as StartServer and a separate dispatch ID.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809692)]
        void StartWorkstation();
        
        /// <summary>
        /// myName is in-only. ISActive is an in/out bool crossing as VARIANT_BOOL, and the int
        /// result is a separate output.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809693)]
        int SerchApp(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string myName, 
                        [In()] [Out()] ref bool ISActive);
        
        /// <summary>
        /// The argument crosses as an IDispatch pointer. Because it is ref, the component may hand
        /// back a different object in the caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809719)]
        void LockMouse([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object lForm);
        
        /// <summary>
        /// This takes no arguments, so nothing passed to LockMouse is handed back through this
        /// call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809720)]
        void UnlockMouse();
        
        /// <summary>
        /// Flag is a short passed by value, Srv is in/out, Value is optional, and a bool is
        /// returned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809737)]
        bool Ext_Process_Flag(
                        [In()] short Flag, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Value is in-only, followed by in/out Ind and Srv and an optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809746)]
        void WriteEnabledCnfDSP(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string Value, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// The shape is the same as WriteEnabledCnfDSP, but the in-only string is named Code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809747)]
        void WriteDSPSetting(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string Code, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Cmd is in-only, Id and Srv are in/out shorts, and Value is an optional string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809756)]
        void MultimediaPlayer(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string Cmd, 
                        [In()] [Out()] ref short Id, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// key is a short by value. The four strings after it are all required in/out, and the
        /// string result is separate from them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809758)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IntSyswin(
                        [In()] short key, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string name1, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string name2, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string nameValue, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// A short Ind goes in, Srv is in/out, and a string comes back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809768)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn1(
                        [In()] short Ind, 
                        [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// The signature is identical to CounterIn1, so a call reaches the right entry only through
        /// this member's own slot and dispatch ID.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809769)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn2(
                        [In()] short Ind, 
                        [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// This is the third signature identical to CounterIn1 and CounterIn2.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809770)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn3(
                        [In()] short Ind, 
                        [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// The parameters are like the CounterIn members, but nothing is returned; only Srv can
        /// carry a value back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809771)]
        void ReadCounter(
                        [In()] short Ind, 
                        [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// This takes no arguments and returns a BSTR string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809772)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ObjVersion();
        
        /// <summary>
        /// Value is declared with an empty-string default, so omitting it sends an empty BSTR. Code
        /// is optional with no declared default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809787)]
        int DTHP(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string Address, 
                        [In()] [Out()] ref short NumReg, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// The result is a Flag value rather than a bool; the address is a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809788)]
        Flag HP_ReadIO(
                        [In()] short Address, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Registry is in-only. Root, key, Section and nameValue are required in/out strings. Value
        /// defaults to "*" when the caller omits it, so an omitted Value is not the same as passing
        /// an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809798)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string XML(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string Registry, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Root, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string key, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Section, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string nameValue, 
                        [In()] [Out()] [Optional()] [DefaultParameterValue("*")] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Buffer is an int by value, and the result is a float.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809817)]
        float BufferCount(
                        [In()] int Buffer, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Pause is passed by value and defaults to 10 when omitted. Since it is not ref, the
        /// component cannot change the caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809819)]
        void CallFilter([In()] [Optional()] [DefaultParameterValue(((int)(10)))] int Pause);
        
        /// <summary>
        /// Index is by value, Ind and Srv are in/out, and Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809830)]
        void ReadDaikinMode(
                        [In()] short Index, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Command is an int by value, and Value is a required in/out string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809841)]
        void HP_ReadConfiguration(
                        [In()] int Command, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// This is HP_ReadConfiguration's shape plus a Pwr argument, which is required here rather
        /// than optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809842)]
        void HP_WriteConfiguration(
                        [In()] int Command, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// DayWeek is by value, and Master, Node, Ind and Srv are all in/out shorts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809843)]
        void HP_ReadChrono(
                        [In()] short DayWeek, 
                        [In()] [Out()] ref short Master, 
                        [In()] [Out()] ref short Node, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Master is the only by-value argument. The eight hour shorts, DayWeek, Ind, Srv and Pwr
        /// are all required and in/out, so a call needs thirteen variables after Master unless ref
        /// is omitted at the call site.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809844)]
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
        /// MasterIO and SlaveIO are in/out shorts, IS_Slave is an in/out bool, and Pwr is required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809845)]
        void ResetOneInputIO(
                        [In()] short Num_Inp, 
                        [In()] [Out()] ref short MasterIO, 
                        [In()] [Out()] ref short SlaveIO, 
                        [In()] [Out()] ref bool IS_Slave, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Mode is a byte, so an int argument must be narrowed; an unchecked (byte)300 becomes 44.
        /// Attended is an optional bool with no declared default, and Pwr defaults to an empty
        /// string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809856)]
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
        /// Mode is a byte by value, and Channel, Ind and Srv are in/out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809857)]
        void DMX_ReadValue(
                        [In()] byte Mode, 
                        [In()] [Out()] ref short Channel, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// This has the same four-argument shape as DMX_ReadValue.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809858)]
        void DMX_ReadDefaultValue(
                        [In()] byte Mode, 
                        [In()] [Out()] ref short Channel, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Value is an in/out byte here, while DMX_SetValue uses a short, so callers cannot reuse
        /// one variable for both.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809859)]
        void DMX_WriteDefaultValue(
                        [In()] byte Mode, 
                        [In()] [Out()] ref short Channel, 
                        [In()] [Out()] ref byte Value, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is by value, and Pwr defaults to an empty string when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809860)]
        void DMX_Reset(
                        [In()] short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is an int here, where most members use short, so the caller's variable must be an
        /// int. Pwr defaults to an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809871)]
        void WriteValue(
                        [In()] int XC_Code, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Data, 
                        [In()] [Out()] ref int Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// The parameter list is identical to WriteValue, including the int Ind and the
        /// empty-string Pwr default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809872)]
        void ReadValue(
                        [In()] int XC_Code, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Data, 
                        [In()] [Out()] ref int Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// An int goes in by value and a Flag comes back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809873)]
        Flag WordDecode([In()] int WordValue);
        
        /// <summary>
        /// Master is optional and defaults to 5 when omitted, so leaving it out does not send zero.
        /// Pwr is optional with no declared default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809884)]
        void Enabled_Phone(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string NPhone, 
                        [In()] [Out()] ref short Activity, 
                        [In()] [Out()] ref int VAddress, 
                        [In()] [Out()] ref short Svr, 
                        [In()] [Out()] [Optional()] [DefaultParameterValue(((short)(5)))] ref short Master, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is an int by value. Pwr defaults to empty, and MasterHP is an optional bool with no
        /// declared default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809885)]
        void DeleteGsmLog(
                        [In()] int Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, 
                        [In()] [Out()] [Optional()] ref bool MasterHP);
        
        /// <summary>
        /// NumLog defaults to 65535 when omitted. That value fits an int but not a short, so the
        /// int type is what lets the default exist as written.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809886)]
        void ReadGsmLog(
                        [In()] int Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, 
                        [In()] [Out()] [Optional()] ref bool MasterHP, 
                        [In()] [Out()] [Optional()] [DefaultParameterValue(((int)(65535)))] ref int NumLog);
        
        /// <summary>
        /// MasterHP is a short defaulting to 0 here, while the GSM log members take MasterHP as a
        /// bool, so a single caller variable cannot serve both.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809887)]
        void CheckPhone(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string NPhone, 
                        [In()] [Out()] ref int Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [DefaultParameterValue(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// Ind is an int by value, and MasterHP is a short defaulting to 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809888)]
        void ReadPhone(
                        [In()] int Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [DefaultParameterValue(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// The signature is identical to ReadPhone, with a short MasterHP defaulting to 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809889)]
        void DeleteAllPhone(
                        [In()] int Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [DefaultParameterValue(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// NameFile is in-only. MyMonth is an optional byte, and MyYear and RootData are optional
        /// strings; none has a declared default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809890)]
        void Log_Show(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string NameFile, 
                        [In()] [Out()] [Optional()] ref byte MyMonth, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string MyYear, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string RootData);
        
        /// <summary>
        /// This is Send_SMS plus an in/out Ind between Msg and Srv. Pwr is required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809898)]
        void Send_SMS_HP(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string PhoneNumber, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// An int goes in by value and an int comes back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809909)]
        int WordToInteger([In()] int Valore);
        
        /// <summary>
        /// This has the same int-to-int shape as WordToInteger and a separate dispatch ID.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809910)]
        int IntegertoWord([In()] int Value);
        
        /// <summary>
        /// This is Enabled_Phone with an extra in/out TimeFrame short. Master again defaults to 5.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809921)]
        void Enabled_PhonePass(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string NPhone, 
                        [In()] [Out()] ref short Activity, 
                        [In()] [Out()] ref short TimeFrame, 
                        [In()] [Out()] ref int VAddress, 
                        [In()] [Out()] ref short Svr, 
                        [In()] [Out()] [Optional()] [DefaultParameterValue(((short)(5)))] ref short Master, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// NBand is a short by value, Ind is an in/out int, and Pwr defaults to empty.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809932)]
        void Read_Band(
                        [In()] short NBand, 
                        [In()] [Out()] ref int Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// NBand is by value. StartHour, StopHour, Address and Svr are in/out, and Pwr is optional
        /// without a declared default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809933)]
        void Set_Band(
                        [In()] short NBand, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StartHour, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StopHour, 
                        [In()] [Out()] ref short Address, 
                        [In()] [Out()] ref short Svr, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master is by value. Line, Ballast, Value, Ind and Srv are in/out shorts, and Pwr
        /// defaults to empty.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809944)]
        void DALI_OnOff_Ballast(
                        [In()] short Master, 
                        [In()] [Out()] ref short Line, 
                        [In()] [Out()] ref short Ballast, 
                        [In()] [Out()] ref short Value, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// The shape is the same as DALI_OnOff_Ballast, with Group in place of Ballast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809945)]
        void DALI_OnOff_Group(
                        [In()] short Master, 
                        [In()] [Out()] ref short Line, 
                        [In()] [Out()] ref short Group, 
                        [In()] [Out()] ref short Value, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// level and Fade are in/out bytes, so each is limited to 0 to 255. The other ref arguments
        /// are shorts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809946)]
        void DALI_Dimmer_Ballast(
                        [In()] short Master, 
                        [In()] [Out()] ref short Line, 
                        [In()] [Out()] ref short Ballast, 
                        [In()] [Out()] ref byte level, 
                        [In()] [Out()] ref byte Fade, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// The same byte level and Fade shape as DALI_Dimmer_Ballast is used here, with Group in
        /// place of Ballast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809947)]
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
        /// SceneL1 and SceneL2 are passed as System.Array by ref, so the component may replace
        /// either array in the caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809948)]
        void DALI_Go_To_Scene(
                        [In()] short Master, 
                        [In()] [Out()] ref Array SceneL1, 
                        [In()] [Out()] ref Array SceneL2, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is by value, and only Srv comes back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809949)]
        void HP_ReadStatusDALI(
                        [In()] short Ind, 
                        [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Every argument is ref, including Master. Cmd is an int here, while SendFillPacked takes
        /// a short Cmd, so values above 32767 fit only this member.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809968)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FillPacket(
                        [In()] [Out()] ref short Master, 
                        [In()] [Out()] ref short Node, 
                        [In()] [Out()] ref bool PacWrite, 
                        [In()] [Out()] ref int Cmd, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string subCmd);
        
        /// <summary>
        /// Master is by value. Zone, Ind and Srv are in/out shorts, Value is an in/out int, and Pwr
        /// defaults to empty.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809979)]
        void Set_Digital_AV(
                        [In()] short Master, 
                        [In()] [Out()] ref short Zone, 
                        [In()] [Out()] ref int Value, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// This has the read counterpart's shape: Master by value and Zone, Ind and Srv in/out,
        /// with no Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809980)]
        void Read_Digital_AV(
                        [In()] short Master, 
                        [In()] [Out()] ref short Zone, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// This is Set_Digital_AV plus an in/out Command short before the int Value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809981)]
        void Set_Analog_AV(
                        [In()] short Master, 
                        [In()] [Out()] ref short Zone, 
                        [In()] [Out()] ref short Command, 
                        [In()] [Out()] ref int Value, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// This is Read_Digital_AV plus an in/out Command short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809982)]
        void Read_Analog_AV(
                        [In()] short Master, 
                        [In()] [Out()] ref short Zone, 
                        [In()] [Out()] ref short Command, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Master is by value, Scenery, Ind and Srv are in/out, and Pwr defaults to empty.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809983)]
        void Set_Scenery_AV(
                        [In()] short Master, 
                        [In()] [Out()] ref short Scenery, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// IR_Command is a System.Array by ref, so the caller's array reference may be replaced by
        /// the component.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809984)]
        void IR_Command_AV(
                        [In()] short Master, 
                        [In()] [Out()] ref Array IR_Command, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master is by value, Ind and Srv are in/out, and Pwr defaults to empty.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809995)]
        void Reset_AV(
                        [In()] short Master, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// CPU_Address is by value. Master, Node and Srv are in/out, and an int is returned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810011)]
        int VirtualCpu_Address(
                        [In()] short CPU_Address, 
                        [In()] [Out()] ref short Master, 
                        [In()] [Out()] ref short Node, 
                        [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Value is optional but not ref: omitting it sends an empty string, and the caller's
        /// variable is never rewritten. Code is optional and in/out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810014)]
        bool StandbySvr(
                        [In()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] string Value, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Ind is by value, and only Srv comes back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810025)]
        void Status(
                        [In()] short Ind, 
                        [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Register is an int by value. Bit is an in/out byte, Value is an in/out bool, Ind and Srv
        /// are in/out shorts, Code is optional, and an int is returned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810041)]
        int WriteBit(
                        [In()] int Register, 
                        [In()] [Out()] ref byte Bit, 
                        [In()] [Out()] ref bool Value, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Cmd is a short here, unlike FillPacket's int Cmd. Pwr's declared default is a non-empty
        /// string, unlike the empty defaults elsewhere, so omitting Pwr here does not send an empty
        /// value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810055)]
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
        /// Master is by value, Node, Ind and Srv are in/out, and Pwr defaults to empty.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810066)]
        void SendEnabled(
                        [In()] short Master, 
                        [In()] [Out()] ref short Node, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Address is in-only, while Subject, Msg and Srv are required in/out. Attachment defaults
        /// to an empty string, and Pwr is optional with no declared default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810084)]
        void Service_Email(
                        [In()] [MarshalAs(UnmanagedType.BStr)] string Address, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Subject, 
                        [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Attachment, 
                        [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master is by value. NBand, Ind and Srv are in/out, and Pwr defaults to empty.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810095)]
        void Read_BandPhonePass(
                        [In()] short Master, 
                        [In()] [Out()] ref short NBand, 
                        [In()] [Out()] ref short Ind, 
                        [In()] [Out()] ref short Srv, 
                        [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Hours and minutes are four separate in/out strings rather than numbers, so the caller
        /// supplies and may get back text for each. Pwr defaults to empty.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810096)]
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
