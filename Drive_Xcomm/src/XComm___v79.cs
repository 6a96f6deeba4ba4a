/*
 * Declares the managed view of an external COM dual interface, identified by the GUID below,
 * through which .NET code calls an automation object. The interface has one read/write property
 * and a long list of methods. Most methods take a leading value parameter followed by reference
 * parameters, so values flow in from the caller and any changes the object makes flow back into
 * the caller's variables once the call returns. Strings cross the boundary as BSTRs and a few
 * results come back as VARIANTs. Early-bound calls are routed by declaration order and late-bound
 * ones by DispId, so both must stay exactly as they are. An instance comes only from casting a COM
 * object that implements this interface.
 */
namespace Drive_Xcomm
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    /// <summary>
    /// ComImport means the runtime never builds this type itself, and casting a COM object's
    /// wrapper to it succeeds only if the object answers QueryInterface for this GUID. With no
    /// InterfaceType attribute, a ComImport interface is treated as dual. Early-bound calls
    /// therefore use vtable slots in declaration order, after the IUnknown and IDispatch slots.
    /// Inserting, removing or reordering any member below shifts every later slot and sends calls
    /// to the wrong native method. The TypeLibType value is type-library metadata only.
    /// </summary>
    [TypeLibType(((short)(16)))]
    [Guid("F6431000-B560-4AA7-89B0-AB619E05123E")]
    [ComImport()]
    public interface XComm___v79
    {
        /// <summary>
        /// The getter and the setter carry the same DispId, which is how IDispatch exposes one
        /// property with get and put accessors. In COM interop a bool is marshaled as VARIANT_BOOL
        /// by default, so any non-zero native value reads back as true.
        /// </summary>
        [DispId(1745027072)]
        bool DisabledServer
        {
            [DispId(1745027072)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            // The setter's value parameter is In only, so it travels to the object and nothing is
            // copied back into the caller.
            [param: In()]
            [DispId(1745027072)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// NCard is passed by value, while the five reference parameters are copied in and copied
        /// back. Activity, VAddress, Svr, Pwr and Delay may all hold different values after the
        /// call. VAddress is 32 bits here, whereas Svr and Delay are 16 bits, so any value outside
        /// -32768..32767 for those two must be narrowed before the call. Pwr and Delay are optional
        /// but declare no default.
        /// </summary>
        [DispId(1610809350)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_Card(
                    [In()] int NCard, 
                    [In(), Out()] ref System.Int16 Activity, 
                    [In(), Out()] ref int VAddress, 
                    [In(), Out()] ref System.Int16 Svr, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Pwr, 
                    [In(), Out(), Optional()] ref System.Int16 Delay);
        
        /// <summary>
        /// Like Enabled_Card, this method takes VAddress as a 32-bit int, but by value, so the
        /// caller's copy is never changed. Svr and the optional Pwr string are copied back after
        /// the call.
        /// </summary>
        [DispId(1610809351)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadCard(
                    [In()] int VAddress, 
                    [In(), Out()] ref System.Int16 Svr, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Pwr);
        
        /// <summary>
        /// Takes no arguments and reports its outcome only through the returned VARIANT_BOOL. A
        /// failing HRESULT surfaces as an exception rather than as a false result, because the
        /// signature does not preserve HRESULTs.
        /// </summary>
        [DispId(1610809352)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ConnectSRV();
        
        /// <summary>
        /// Has the same shape as ConnectSRV but a separate DispId and vtable slot. The two connect
        /// methods cannot be swapped by reordering without rerouting calls.
        /// </summary>
        [DispId(1610809353)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ConnectWS();
        
        /// <summary>
        /// PhoneNumber is In only, but Msg, Srv and Pwr are In/Out. The object may rewrite the
        /// caller's message and password variables, so pass copies if the originals must be kept.
        /// </summary>
        [DispId(1610809359)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Send_SMS(
                    [In(), MarshalAs(UnmanagedType.BStr)] string PhoneNumber, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Msg, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Mirrors Send_SMS parameter for parameter, with Address in place of PhoneNumber. The
        /// DispId and vtable slot differ, so the two cannot be interchanged.
        /// </summary>
        [DispId(1610809360)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Send_E_Mail(
                    [In(), MarshalAs(UnmanagedType.BStr)] string Address, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Msg, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Has the same four-argument shape as Send_SMS and Send_E_Mail: one In string, then a
        /// message, a 16-bit Srv and a password, each copied back.
        /// </summary>
        [DispId(1610809361)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Send_Fax(
                    [In(), MarshalAs(UnmanagedType.BStr)] string FaxNumber, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Msg, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// The result is marshaled as a VARIANT and arrives as a boxed object whose runtime type
        /// depends on the variant type the object returns, so check it before casting. Voice is an
        /// optional 16-bit value copied back.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(1610809367)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object LocalVoice(
                    [In(), MarshalAs(UnmanagedType.BStr)] string Msg, 
                    [In(), Out(), Optional()] ref System.Int16 Voice);
        
        /// <summary>
        /// Has the same signature and VARIANT result as LocalVoice, under its own DispId and slot.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(1610809368)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object VoiceOnTheNet(
                    [In(), MarshalAs(UnmanagedType.BStr)] string Msg, 
                    [In(), Out(), Optional()] ref System.Int16 Voice);
        
        /// <summary>
        /// Port is a 32-bit reference argument, so a port such as 502 passes unchanged and may be
        /// rewritten. Msg is copied back as a BSTR, the optional Srv is 16 bits, and the result is
        /// a VARIANT unboxed as object.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(1610809375)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object WriteSocket(
                    [In(), MarshalAs(UnmanagedType.BStr)] string IP, 
                    [In(), Out()] ref int Port, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Msg, 
                    [In(), Out(), Optional()] ref System.Int16 Srv);
        
        /// <summary>
        /// Both the argument and the result are BSTRs. The marshaler converts the returned BSTR
        /// into a managed string and releases the native one.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809382)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string SendPassword([In(), MarshalAs(UnmanagedType.BStr)] string Pass);
        
        /// <summary>
        /// Here VAddress is 16 bits, unlike the 32-bit VAddress of ReadCard and Enabled_Card. A
        /// caller holding an int address must narrow it and keep it within -32768..32767.
        /// </summary>
        [DispId(1610809389)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadNumTransAux(
                    [In()] System.Int16 VAddress, 
                    [In(), Out()] ref System.Int16 Srv);
        
        /// <summary>
        /// Unusually, Srv is a 32-bit int here, where most methods use Int16. A variable declared
        /// as short for other calls cannot be passed by ref to this method without a separate int
        /// variable.
        /// </summary>
        [DispId(1610809390)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadLogCard(
                    [In()] int VAddress, 
                    [In(), Out()] ref int Srv);
        
        /// <summary>
        /// Takes a by-value 32-bit VAddress, a 32-bit Srv copied back, and a required password
        /// string copied back as a BSTR.
        /// </summary>
        [DispId(1610809391)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteAllMemoryAux(
                    [In()] int VAddress, 
                    [In(), Out()] ref int Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Returns a 16-bit count with no arguments.
        /// </summary>
        [DispId(1610809399)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        System.Int16 MaxSrv();
        
        /// <summary>
        /// Returns a 16-bit value with no arguments, in its own slot right after MaxSrv.
        /// </summary>
        [DispId(1610809400)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        System.Int16 MaxPlc();
        
        /// <summary>
        /// Ind is passed by value, Srv is copied back, and the result is a 32-bit int.
        /// </summary>
        [DispId(1610809401)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int PlcType(
                    [In()] System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv);
        
        /// <summary>
        /// Address goes in as a BSTR. Ind and Srv are 16-bit values copied back. ShortDt is an
        /// optional VARIANT_BOOL, and Value and Code are optional BSTRs, all copied back after the
        /// call. The result is a 32-bit int.
        /// </summary>
        [DispId(1610809402)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int DT(
                    [In(), MarshalAs(UnmanagedType.BStr)] string Address, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), Optional()] ref bool ShortDt, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Value, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Code);
        
        /// <summary>
        /// Address is a by-value 16-bit number here, not a string. The result is a BSTR, while Srv,
        /// Value and Code are copied back.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809403)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string WK0(
                    [In()] System.Int16 Address, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Value, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Code);
        
        /// <summary>
        /// Address is a BSTR and the result is a VARIANT_BOOL. Ind and Srv are 16-bit reference
        /// arguments that the object may change.
        /// </summary>
        [DispId(1610809406)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool PLC_IN(
                    [In(), MarshalAs(UnmanagedType.BStr)] string Address, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv);
        
        /// <summary>
        /// Has the same signature as PLC_IN with its own DispId, so calls to the two are not
        /// interchangeable.
        /// </summary>
        [DispId(1610809407)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool PLC_OUT(
                    [In(), MarshalAs(UnmanagedType.BStr)] string Address, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv);
        
        /// <summary>
        /// Takes a BSTR Address, 16-bit Ind and Srv, and optional Value and Code strings. All
        /// reference arguments are copied back, and the result is a VARIANT_BOOL.
        /// </summary>
        [DispId(1610809410)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool WR(
                    [In(), MarshalAs(UnmanagedType.BStr)] string Address, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Value, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Code);
        
        /// <summary>
        /// Has the same parameter list as WR but returns a 32-bit int instead of a bool.
        /// </summary>
        [DispId(1610809411)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int SV(
                    [In(), MarshalAs(UnmanagedType.BStr)] string Address, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Value, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Code);
        
        /// <summary>
        /// A shorter form of SV without Value and Code; only Ind and Srv are copied back.
        /// </summary>
        [DispId(1610809412)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int EV(
                    [In(), MarshalAs(UnmanagedType.BStr)] string Address, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv);
        
        /// <summary>
        /// Unlike WK0, this takes no Srv argument. Only Value and Code are copied back, and the
        /// result is a BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809413)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string WK1(
                    [In()] System.Int16 Address, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Value, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Code);
        
        /// <summary>
        /// Address is a BSTR, Ind and Srv are copied back, and the result is a VARIANT_BOOL.
        /// </summary>
        [DispId(1610809414)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool MX(
                    [In(), MarshalAs(UnmanagedType.BStr)] string Address, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv);
        
        /// <summary>
        /// Adds optional Value and Code strings to the MX parameter shape, each copied back after
        /// the call.
        /// </summary>
        [DispId(1610809415)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool MY(
                    [In(), MarshalAs(UnmanagedType.BStr)] string Address, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Value, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Code);
        
        /// <summary>
        /// Takes a by-value 16-bit Address, not a string, and returns a VARIANT_BOOL. Ind and Srv
        /// are copied back.
        /// </summary>
        [DispId(1610809416)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool IH(
                    [In()] System.Int16 Address, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv);
        
        /// <summary>
        /// Has the IH shape plus optional Value and Code strings copied back.
        /// </summary>
        [DispId(1610809417)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool OH(
                    [In()] System.Int16 Address, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Value, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Code);
        
        /// <summary>
        /// Has the same parameter list and VARIANT_BOOL result as WR and WY, under its own DispId.
        /// </summary>
        [DispId(1610809420)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool WL(
                    [In(), MarshalAs(UnmanagedType.BStr)] string Address, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Value, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Code);
        
        /// <summary>
        /// Has the same six parameters as DT, including the optional VARIANT_BOOL ShortDt, and also
        /// returns a 32-bit int.
        /// </summary>
        [DispId(1610809421)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int LDT(
                    [In(), MarshalAs(UnmanagedType.BStr)] string Address, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), Optional()] ref bool ShortDt, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Value, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Code);
        
        /// <summary>
        /// Ind is a by-value 16-bit argument. Srv, Value and Code are copied back, and the result
        /// is a VARIANT_BOOL.
        /// </summary>
        [DispId(1610809422)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool K0(
                    [In()] System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Value, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Code);
        
        /// <summary>
        /// Has the K0 shape without the Srv argument.
        /// </summary>
        [DispId(1610809423)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool K1(
                    [In()] System.Int16 Ind, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Value, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Code);
        
        /// <summary>
        /// Point goes in as a BSTR, and the optional Value and Code strings are copied back
        /// alongside the BSTR result.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809439)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string DataPoint(
                    [In(), MarshalAs(UnmanagedType.BStr)] string Point, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Value, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Code);
        
        /// <summary>
        /// A single In string produces a BSTR result, with no reference arguments.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809455)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string Send_Log([In(), MarshalAs(UnmanagedType.BStr)] string Msg);
        
        /// <summary>
        /// Returns a 16-bit value with no arguments, like MaxSrv and MaxPlc.
        /// </summary>
        [DispId(1610809463)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        System.Int16 MaxEny();
        
        /// <summary>
        /// Ind is passed by value, Srv is copied back, and the result is a BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809472)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string EnergyData(
                    [In()] System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv);
        
        /// <summary>
        /// Value is In only and Code is optional. Ind and Srv are 16-bit reference arguments, and
        /// the result is a BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809473)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string AuxEnergy(
                    [In(), MarshalAs(UnmanagedType.BStr)] string Value, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Code);
        
        /// <summary>
        /// Returns a 16-bit value computed by the object from a by-value 16-bit Address, with Srv
        /// copied back.
        /// </summary>
        [DispId(1610809474)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        System.Int16 CPU_Address(
                    [In()] System.Int16 Address, 
                    [In(), Out()] ref System.Int16 Srv);
        
        /// <summary>
        /// Num_card goes in as a BSTR. level, Data and Ora are required strings copied back, and
        /// XData1 and XData2 are optional. The result is 16 bits.
        /// </summary>
        [DispId(1610809482)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        System.Int16 Local_card(
                    [In(), MarshalAs(UnmanagedType.BStr)] string Num_card, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string level, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Data, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Ora, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string XData1, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string XData2);
        
        /// <summary>
        /// Inizio and Fine are required strings copied back. Address and Svr are 16-bit reference
        /// arguments, and Pwr is optional without a declared default.
        /// </summary>
        [DispId(1610809483)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Fasce(
                    [In()] System.Int16 Num_Fascia, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Inizio, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Fine, 
                    [In(), Out()] ref System.Int16 Address, 
                    [In(), Out()] ref System.Int16 Svr, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Pwr);
        
        /// <summary>
        /// Code is a by-value 32-bit int, Srv a 16-bit reference argument, and Data an optional
        /// string copied back.
        /// </summary>
        [DispId(1610809491)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Busy(
                    [In()] int Code, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Data);
        
        /// <summary>
        /// NameFile is In only, and the optional Srv is copied back.
        /// </summary>
        [DispId(1610809492)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FrameCapture(
                    [In(), MarshalAs(UnmanagedType.BStr)] string NameFile, 
                    [In(), Out(), Optional()] ref System.Int16 Srv);
        
        /// <summary>
        /// TimeRecorder is a by-value 16-bit value. NameFile is In/Out here, unlike in
        /// FrameCapture, so the caller's variable may change.
        /// </summary>
        [DispId(1610809493)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void VideoCapture(
                    [In()] System.Int16 TimeRecorder, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string NameFile, 
                    [In(), Out(), Optional()] ref System.Int16 Srv);
        
        /// <summary>
        /// Value is a by-value 16-bit number, so values outside -32768..32767 must be narrowed by
        /// the caller. The optional Srv is copied back.
        /// </summary>
        [DispId(1610809494)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetUpperLimit(
                    [In()] System.Int16 Value, 
                    [In(), Out(), Optional()] ref System.Int16 Srv);
        
        /// <summary>
        /// Has the same signature as SetUpperLimit in the next vtable slot.
        /// </summary>
        [DispId(1610809495)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetLowerLimit(
                    [In()] System.Int16 Value, 
                    [In(), Out(), Optional()] ref System.Int16 Srv);
        
        /// <summary>
        /// Destination is a by-value 32-bit int. NameFile and the optional Srv are copied back.
        /// </summary>
        [DispId(1610809496)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void MyVideo(
                    [In()] int Destination, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string NameFile, 
                    [In(), Out(), Optional()] ref System.Int16 Srv);
        
        /// <summary>
        /// Takes a 16-bit CPU_Address and returns a 32-bit int. The widening lets results above
        /// 32767 come back without overflow.
        /// </summary>
        [DispId(1610809502)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int VirtualAddress(
                    [In()] System.Int16 CPU_Address, 
                    [In(), Out()] ref System.Int16 Srv);
        
        /// <summary>
        /// The result is a single-precision float. Process is a by-value 32-bit int, and Srv is
        /// copied back.
        /// </summary>
        [DispId(1610809507)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        float TaskTime(
                    [In()] int Process, 
                    [In(), Out()] ref System.Int16 Srv);
        
        /// <summary>
        /// A BSTR command in gives a BSTR result out, with no reference arguments.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809508)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string SysCnf([In(), MarshalAs(UnmanagedType.BStr)] string Command);
        
        /// <summary>
        /// Address is 16 bits by value, Ind and Srv are copied back, and the result is a BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809521)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string MSV(
                    [In()] System.Int16 Address, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv);
        
        /// <summary>
        /// Has the MSV shape plus optional Value and Code strings copied back.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809522)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string MEV(
                    [In()] System.Int16 Address, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Value, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Code);
        
        /// <summary>
        /// Pwr is required here and copied back. Ind is passed by value.
        /// </summary>
        [DispId(1610809530)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetInput(
                    [In()] System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// ValueLed is passed by value, while ValueBuzzer, Ind, Srv and the required Pwr are all
        /// copied back.
        /// </summary>
        [DispId(1610809538)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetLedPRX(
                    [In()] System.Int16 ValueLed, 
                    [In(), Out()] ref System.Int16 ValueBuzzer, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Num_Inp is passed by value. Ind, Srv and the required Pwr are copied back.
        /// </summary>
        [DispId(1610809546)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetOneInput(
                    [In()] System.Int16 Num_Inp, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Value is an In-only BSTR. TimeOFF, Ind and Srv are 16-bit reference arguments, and Pwr
        /// is optional.
        /// </summary>
        [DispId(1610809554)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPBuzzer(
                    [In(), MarshalAs(UnmanagedType.BStr)] string Value, 
                    [In(), Out()] ref System.Int16 TimeOFF, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Pwr);
        
        /// <summary>
        /// Has the same signature as WriteDSPBuzzer in the next slot.
        /// </summary>
        [DispId(1610809555)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPBackLight(
                    [In(), MarshalAs(UnmanagedType.BStr)] string Value, 
                    [In(), Out()] ref System.Int16 TimeOFF, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Pwr);
        
        /// <summary>
        /// Only Msg is In only. Every one of the eight 16-bit values and the optional Pwr is a
        /// reference argument the object may overwrite, so each needs its own variable at the call
        /// site.
        /// </summary>
        [DispId(1610809556)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DSPWriteMsg(
                    [In(), MarshalAs(UnmanagedType.BStr)] string Msg, 
                    [In(), Out()] ref System.Int16 Num_Line, 
                    [In(), Out()] ref System.Int16 LineMode, 
                    [In(), Out()] ref System.Int16 BuzzMode, 
                    [In(), Out()] ref System.Int16 BuzzTime, 
                    [In(), Out()] ref System.Int16 LedMode, 
                    [In(), Out()] ref System.Int16 LedTime, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Pwr);
        
        /// <summary>
        /// Takes three message lines, the first In only and the next two copied back. It has the
        /// same five mode and time values as DSPWriteMsg, but no Num_Line.
        /// </summary>
        [DispId(1610809557)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DSPWrite3Msg(
                    [In(), MarshalAs(UnmanagedType.BStr)] string MsgL1, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string MsgL2, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string MsgL3, 
                    [In(), Out()] ref System.Int16 LineMode, 
                    [In(), Out()] ref System.Int16 BuzzMode, 
                    [In(), Out()] ref System.Int16 BuzzTime, 
                    [In(), Out()] ref System.Int16 LedMode, 
                    [In(), Out()] ref System.Int16 LedTime, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Pwr);
        
        /// <summary>
        /// Extends DSPWrite3Msg with a fourth line, MsgL4, also copied back. The rest of the list
        /// and its order are unchanged.
        /// </summary>
        [DispId(1610809558)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DSPWrite4Msg(
                    [In(), MarshalAs(UnmanagedType.BStr)] string MsgL1, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string MsgL2, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string MsgL3, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string MsgL4, 
                    [In(), Out()] ref System.Int16 LineMode, 
                    [In(), Out()] ref System.Int16 BuzzMode, 
                    [In(), Out()] ref System.Int16 BuzzTime, 
                    [In(), Out()] ref System.Int16 LedMode, 
                    [In(), Out()] ref System.Int16 LedTime, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Pwr);
        
        /// <summary>
        /// Ind is passed by value. Srv and the optional Pwr are copied back.
        /// </summary>
        [DispId(1610809559)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDisplay(
                    [In()] System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Pwr);
        
        /// <summary>
        /// Button is a by-value 16-bit value. Ind, Srv and the optional Pwr are copied back.
        /// </summary>
        [DispId(1610809567)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetButtonDSP(
                    [In()] System.Int16 Button, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Pwr);
        
        /// <summary>
        /// Command goes in as a BSTR, and the optional Value is copied back beside the BSTR result.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809584)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string SysCnfAux(
                    [In(), MarshalAs(UnmanagedType.BStr)] string Command, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Value);
        
        /// <summary>
        /// Has the same signature as SysCnfAux under its own DispId.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809585)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string SysCnfPlc(
                    [In(), MarshalAs(UnmanagedType.BStr)] string Command, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Value);
        
        /// <summary>
        /// Passes one BSTR and returns nothing, so any failure shows up only as an exception from
        /// the HRESULT.
        /// </summary>
        [DispId(1610809586)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ProcessName([In(), MarshalAs(UnmanagedType.BStr)] string Name);
        
        /// <summary>
        /// WordOut is itself a reference string, so the caller's output word may be rewritten. Ind,
        /// Srv and the optional Pwr are copied back.
        /// </summary>
        [DispId(1610809594)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetAllOutput(
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string WordOut, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Pwr);
        
        /// <summary>
        /// Code is a by-value 32-bit int. Ind and Srv are 16-bit reference arguments, and Value and
        /// Pwr are optional strings copied back.
        /// </summary>
        [DispId(1610809595)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SubCode(
                    [In()] int Code, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Value, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Pwr);
        
        /// <summary>
        /// Value is a by-value 16-bit number. Ind, Srv and the optional Pwr are copied back.
        /// </summary>
        [DispId(1610809596)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadLogCassaforte(
                    [In()] System.Int16 Value, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Pwr);
        
        /// <summary>
        /// CodeImp is by value and CardNum is a 32-bit reference argument. FlagControl, DateScad
        /// and HourScad are required strings. Data1 and Data2 are optional 32-bit values.
        /// Everything after CodeImp is copied back, and the result is a BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809618)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string WriteCard(
                    [In()] int CodeImp, 
                    [In(), Out()] ref int CardNum, 
                    [In(), Out()] ref System.Int16 level, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string FlagControl, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string DateScad, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string HourScad, 
                    [In(), Out()] ref System.Int16 Timeframes, 
                    [In(), Out(), Optional()] ref int Data1, 
                    [In(), Out(), Optional()] ref int Data2);
        
        /// <summary>
        /// CodeA is by value, while the optional CodeB is a reference argument. LivA and LivB are
        /// 16-bit. Pwr sits between the A and B groups, so a positional call that skips it must
        /// still keep this order.
        /// </summary>
        [DispId(1610809627)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteValidCode(
                    [In()] int CodeA, 
                    [In(), Out()] ref System.Int16 LivA, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Pwr, 
                    [In(), Out(), Optional()] ref int CodeB, 
                    [In(), Out(), Optional()] ref System.Int16 LivB);
        
        /// <summary>
        /// Takes value1 and value2 as required reference strings and value3 through Value8 as
        /// optional ones, so one call can exchange up to eight strings. Ind, Srv and the optional
        /// Code come between them in this order.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809638)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string MDT(
                    [In(), MarshalAs(UnmanagedType.BStr)] string Address, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string value1, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string value2, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Code, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string value3, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Value4, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Value5, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Value6, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Value7, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Value8);
        
        /// <summary>
        /// Value is a by-value 32-bit int. Ind, Srv and the optional Pwr are copied back.
        /// </summary>
        [DispId(1610809647)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetOutPrx(
                    [In()] int Value, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Pwr);
        
        /// <summary>
        /// Has the same signature and VARIANT_BOOL result as WR and WL.
        /// </summary>
        [DispId(1610809662)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool WY(
                    [In(), MarshalAs(UnmanagedType.BStr)] string Address, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Value, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Code);
        
        /// <summary>
        /// One BSTR argument produces a byte result in the range 0..255.
        /// </summary>
        [DispId(1610809671)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        byte ByteDecode([In(), MarshalAs(UnmanagedType.BStr)] string CodeByte);
        
        /// <summary>
        /// Value is an In-only BSTR. Ind, Srv and the optional Pwr are copied back.
        /// </summary>
        [DispId(1610809680)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CommandScene(
                    [In(), MarshalAs(UnmanagedType.BStr)] string Value, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Pwr);
        
        /// <summary>
        /// Ind is passed by value and Srv is copied back. There is no return value.
        /// </summary>
        [DispId(1610809681)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDimmer(
                    [In()] System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv);
        
        /// <summary>
        /// Register is passed by value. Value, Ind and Srv are 16-bit reference arguments, and Pwr
        /// is optional.
        /// </summary>
        [DispId(1610809682)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDimmer(
                    [In()] System.Int16 Register, 
                    [In(), Out()] ref System.Int16 Value, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Pwr);
        
        /// <summary>
        /// Takes no arguments and returns nothing; the object reports failure only through an
        /// exception.
        /// </summary>
        [DispId(1610809691)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void StartServer();
        
        /// <summary>
        /// Has the same empty shape as StartServer in the next slot.
        /// </summary>
        [DispId(1610809692)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void StartWorkstation();
        
        /// <summary>
        /// myName goes in as a BSTR. ISActive is a VARIANT_BOOL copied back, so the caller reads it
        /// from its own variable after the call. The result is a 32-bit int.
        /// </summary>
        [DispId(1610809693)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int SerchApp(
                    [In(), MarshalAs(UnmanagedType.BStr)] string myName, 
                    [In(), Out()] ref bool ISActive);
        
        /// <summary>
        /// lForm is marshaled as an IDispatch pointer, so the object passed must be reachable
        /// through IDispatch. Because it is a reference argument, the caller's variable may be
        /// replaced with a different object.
        /// </summary>
        [DispId(1610809719)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void LockMouse([In(), Out(), MarshalAs(UnmanagedType.IDispatch)] ref object lForm);
        
        /// <summary>
        /// Takes no arguments. Nothing in this signature ties it to the object passed to LockMouse.
        /// </summary>
        [DispId(1610809720)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void UnlockMouse();
        
        /// <summary>
        /// Flag is a by-value 16-bit parameter here, distinct from the Flag return type used
        /// elsewhere. Srv and the optional Value are copied back, and the result is a VARIANT_BOOL.
        /// </summary>
        [DispId(1610809737)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool Ext_Process_Flag(
                    [In()] System.Int16 Flag, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Value);
        
        /// <summary>
        /// Value is In only. Ind, Srv and the optional Pwr are copied back.
        /// </summary>
        [DispId(1610809746)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteEnabledCnfDSP(
                    [In(), MarshalAs(UnmanagedType.BStr)] string Value, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Pwr);
        
        /// <summary>
        /// Has the WriteEnabledCnfDSP shape, with Code as the leading In string.
        /// </summary>
        [DispId(1610809747)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPSetting(
                    [In(), MarshalAs(UnmanagedType.BStr)] string Code, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Pwr);
        
        /// <summary>
        /// Cmd is In only. Id and Srv are 16-bit reference arguments, and Value is an optional
        /// string copied back.
        /// </summary>
        [DispId(1610809756)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void MultimediaPlayer(
                    [In(), MarshalAs(UnmanagedType.BStr)] string Cmd, 
                    [In(), Out()] ref System.Int16 Id, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Value);
        
        /// <summary>
        /// key is a by-value 16-bit value. name1, name2, nameValue and Value are four required
        /// reference strings, and the result is a BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809758)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string IntSyswin(
                    [In()] System.Int16 key, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string name1, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string name2, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string nameValue, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Ind is passed by value, Srv is copied back, and the result is a BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809768)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string CounterIn1(
                    [In()] System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv);
        
        /// <summary>
        /// Has the same signature as CounterIn1 in the next slot.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809769)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string CounterIn2(
                    [In()] System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv);
        
        /// <summary>
        /// Has the same signature as CounterIn1 and CounterIn2.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809770)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string CounterIn3(
                    [In()] System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv);
        
        /// <summary>
        /// Has the same arguments as the three CounterIn methods, but returns nothing.
        /// </summary>
        [DispId(1610809771)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadCounter(
                    [In()] System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv);
        
        /// <summary>
        /// Returns a BSTR with no arguments.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809772)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string ObjVersion();
        
        /// <summary>
        /// Value carries DefaultParameterValue with an empty string, so a C# call that omits it
        /// passes that string. Code is optional with no default. NumReg, Ind and Srv are 16-bit
        /// reference arguments, and the result is a 32-bit int.
        /// </summary>
        [DispId(1610809787)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int DTHP(
                    [In(), MarshalAs(UnmanagedType.BStr)] string Address, 
                    [In(), Out()] ref System.Int16 NumReg, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Value, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Code);
        
        /// <summary>
        /// Address is a by-value 16-bit number, Ind and Srv are copied back, and the result is of
        /// type Flag.
        /// </summary>
        [DispId(1610809788)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        Flag HP_ReadIO(
                    [In()] System.Int16 Address, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv);
        
        /// <summary>
        /// Registry is In only. Root, key, Section and nameValue are required reference strings.
        /// Value defaults to "*" when a C# caller omits it, and the result is a BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809798)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string XML(
                    [In(), MarshalAs(UnmanagedType.BStr)] string Registry, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Root, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string key, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Section, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string nameValue, 
                    [In(), Out(), Optional(), DefaultParameterValue("*"), MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Buffer is a by-value 32-bit int. Ind and Srv are copied back, and the result is a
        /// single-precision float.
        /// </summary>
        [DispId(1610809817)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        float BufferCount(
                    [In()] int Buffer, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv);
        
        /// <summary>
        /// Pause has a C# default of 0xa, so a call with no argument passes 10. It is the only
        /// parameter in the interface whose default is a plain optional parameter rather than a
        /// DefaultParameterValue attribute.
        /// </summary>
        [DispId(1610809819)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CallFilter([In()] int Pause = 0xa);
        
        /// <summary>
        /// Index is a by-value 16-bit value. Ind, Srv and the optional Pwr are copied back.
        /// </summary>
        [DispId(1610809830)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDaikinMode(
                    [In()] System.Int16 Index, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr), Optional()] ref string Pwr);
        
        /// <summary>
        /// Command is a by-value 32-bit int. Value is a required string copied back, and Ind and
        /// Srv are 16-bit reference arguments.
        /// </summary>
        [DispId(1610809841)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadConfiguration(
                    [In()] int Command, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Value, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv);
        
        /// <summary>
        /// Has the same arguments as HP_ReadConfiguration plus a required Pwr copied back.
        /// </summary>
        [DispId(1610809842)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_WriteConfiguration(
                    [In()] int Command, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Value, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// DayWeek is passed by value. Master, Node, Ind and Srv are 16-bit reference arguments.
        /// </summary>
        [DispId(1610809843)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadChrono(
                    [In()] System.Int16 DayWeek, 
                    [In(), Out()] ref System.Int16 Master, 
                    [In(), Out()] ref System.Int16 Node, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv);
        
        /// <summary>
        /// Only Master is passed by value. Node, Group, Hour1 through Hour8, DayWeek, Ind, Srv and
        /// the required Pwr are all reference arguments, so a call needs fourteen distinct short
        /// variables plus a string. Unlike in HP_ReadChrono, DayWeek comes late in the list.
        /// </summary>
        [DispId(1610809844)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_WriteChrono(
                    [In()] System.Int16 Master, 
                    [In(), Out()] ref System.Int16 Node, 
                    [In(), Out()] ref System.Int16 Group, 
                    [In(), Out()] ref System.Int16 Hour1, 
                    [In(), Out()] ref System.Int16 Hour2, 
                    [In(), Out()] ref System.Int16 Hour3, 
                    [In(), Out()] ref System.Int16 Hour4, 
                    [In(), Out()] ref System.Int16 Hour5, 
                    [In(), Out()] ref System.Int16 Hour6, 
                    [In(), Out()] ref System.Int16 Hour7, 
                    [In(), Out()] ref System.Int16 Hour8, 
                    [In(), Out()] ref System.Int16 DayWeek, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Num_Inp is by value. MasterIO and SlaveIO are 16-bit reference arguments, IS_Slave is a
        /// VARIANT_BOOL copied back, and Pwr is required.
        /// </summary>
        [DispId(1610809845)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetOneInputIO(
                    [In()] System.Int16 Num_Inp, 
                    [In(), Out()] ref System.Int16 MasterIO, 
                    [In(), Out()] ref System.Int16 SlaveIO, 
                    [In(), Out()] ref bool IS_Slave, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Mode is a by-value byte in the range 0..255. Channel, Value, Delay1, Delay2, Ind and Srv
        /// are 16-bit reference arguments. Attended is an optional VARIANT_BOOL, and Pwr defaults
        /// to an empty string when omitted.
        /// </summary>
        [DispId(1610809856)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_SetValue(
                    [In()] byte Mode, 
                    [In(), Out()] ref System.Int16 Channel, 
                    [In(), Out()] ref System.Int16 Value, 
                    [In(), Out()] ref System.Int16 Delay1, 
                    [In(), Out()] ref System.Int16 Delay2, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), Optional()] ref bool Attended, 
                    [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Mode is a byte by value, and Channel, Ind and Srv are copied back.
        /// </summary>
        [DispId(1610809857)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_ReadValue(
                    [In()] byte Mode, 
                    [In(), Out()] ref System.Int16 Channel, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv);
        
        /// <summary>
        /// Has the same signature as DMX_ReadValue in the next slot.
        /// </summary>
        [DispId(1610809858)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_ReadDefaultValue(
                    [In()] byte Mode, 
                    [In(), Out()] ref System.Int16 Channel, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv);
        
        /// <summary>
        /// Value is a byte here, so only 0..255 fits, unlike the 16-bit Value of DMX_SetValue. Pwr
        /// defaults to an empty string.
        /// </summary>
        [DispId(1610809859)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_WriteDefaultValue(
                    [In()] byte Mode, 
                    [In(), Out()] ref System.Int16 Channel, 
                    [In(), Out()] ref byte Value, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is passed by value, Srv is copied back, and Pwr defaults to an empty string.
        /// </summary>
        [DispId(1610809860)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_Reset(
                    [In()] System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// XC_Code is a by-value 32-bit int. Data is a required string copied back. Ind is 32 bits
        /// here, while Srv stays 16 bits.
        /// </summary>
        [DispId(1610809871)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteValue(
                    [In()] int XC_Code, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Data, 
                    [In(), Out()] ref int Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Has the same signature as WriteValue, so the two differ only by DispId and slot.
        /// </summary>
        [DispId(1610809872)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadValue(
                    [In()] int XC_Code, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Data, 
                    [In(), Out()] ref int Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Turns a 32-bit WordValue into a Flag result with no reference arguments.
        /// </summary>
        [DispId(1610809873)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        Flag WordDecode([In()] int WordValue);
        
        /// <summary>
        /// Master defaults to 5 when a C# caller omits it, and Pwr is optional with no default.
        /// VAddress is 32 bits, while Activity and Svr are 16 bits. All reference arguments are
        /// copied back.
        /// </summary>
        [DispId(1610809884)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_Phone(
                    [In(), MarshalAs(UnmanagedType.BStr)] string NPhone, 
                    [In(), Out()] ref System.Int16 Activity, 
                    [In(), Out()] ref int VAddress, 
                    [In(), Out()] ref System.Int16 Svr, 
                    [In(), Out(), Optional(), DefaultParameterValue(((System.Int16)(5)))] ref System.Int16 Master,
            [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is a by-value 32-bit int. Pwr defaults to an empty string, and MasterHP is an
        /// optional VARIANT_BOOL copied back.
        /// </summary>
        [DispId(1610809885)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteGsmLog(
                    [In()] int Ind, 
                    [In(), Out()] ref System.Int16 Srv,
                    [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr, 
            [In(), Out(), Optional()] ref bool MasterHP);
        
        /// <summary>
        /// Extends DeleteGsmLog's list with NumLog, which defaults to 0xffff, so omitting it passes
        /// 65535. That value fits the 32-bit parameter but not a 16-bit one.
        /// </summary>
        [DispId(1610809886)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadGsmLog(
                    [In()] int Ind, 
                    [In(), Out()] ref System.Int16 Srv,
                    [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr, 
            [In(), Out(), Optional()] ref bool MasterHP,
                    [In(), Out(), Optional(), DefaultParameterValue(0xffff)] ref int NumLog);
        
        /// <summary>
        /// NPhone is In only. Ind is a 32-bit reference argument, and MasterHP is a 16-bit value
        /// defaulting to 0, unlike the bool MasterHP of the Gsm log methods.
        /// </summary>
        [DispId(1610809887)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CheckPhone(
                    [In(), MarshalAs(UnmanagedType.BStr)] string NPhone, 
                    [In(), Out()] ref int Ind, 
                    [In(), Out()] ref System.Int16 Srv,
                    [In(), Out(), Optional(), DefaultParameterValue(((System.Int16)(0)))] ref System.Int16 MasterHP);
        
        /// <summary>
        /// Ind is a by-value 32-bit int. Srv is copied back, and MasterHP defaults to 0.
        /// </summary>
        [DispId(1610809888)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadPhone(
                    [In()] int Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), Optional(), DefaultParameterValue(((System.Int16)(0)))] ref System.Int16 MasterHP);
        
        /// <summary>
        /// Has the same signature as ReadPhone in the next slot.
        /// </summary>
        [DispId(1610809889)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteAllPhone(
                    [In()] int Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), Optional(), DefaultParameterValue(((System.Int16)(0)))] ref System.Int16 MasterHP);
        
        /// <summary>
        /// NameFile is In only. MyMonth is an optional byte, and MyYear and RootData are optional
        /// strings. All three are copied back and none declares a default.
        /// </summary>
        [DispId(1610809890)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Log_Show(
                    [In(), MarshalAs(UnmanagedType.BStr)] string NameFile, 
                    [In(), Out(), Optional()] ref byte MyMonth, 
                    [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string MyYear, 
                    [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string RootData);
        
        /// <summary>
        /// Has the Send_SMS shape with a 16-bit Ind inserted before Srv, so positional arguments
        /// differ from Send_SMS by one place.
        /// </summary>
        [DispId(1610809898)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Send_SMS_HP(
                    [In(), MarshalAs(UnmanagedType.BStr)] string PhoneNumber, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Msg, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Maps one 32-bit int to another with no reference arguments.
        /// </summary>
        [DispId(1610809909)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int WordToInteger([In()] int Valore);
        
        /// <summary>
        /// Has the same shape as WordToInteger in the next slot. Note the different casing of the
        /// name when searching for callers.
        /// </summary>
        [DispId(1610809910)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int IntegertoWord([In()] int Value);
        
        /// <summary>
        /// Has the Enabled_Phone shape with a 16-bit TimeFrame inserted after Activity. Master
        /// again defaults to 5, and Pwr has no default.
        /// </summary>
        [DispId(1610809921)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_PhonePass(
                    [In(), MarshalAs(UnmanagedType.BStr)] string NPhone, 
                    [In(), Out()] ref System.Int16 Activity, 
                    [In(), Out()] ref System.Int16 TimeFrame, 
                    [In(), Out()] ref int VAddress, 
                    [In(), Out()] ref System.Int16 Svr, 
                    [In(), Out(), Optional(), DefaultParameterValue(((System.Int16)(5)))] ref System.Int16 Master,
            [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// NBand is 16 bits by value, Ind is a 32-bit reference argument, and Pwr defaults to an
        /// empty string.
        /// </summary>
        [DispId(1610809932)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Band(
                    [In()] System.Int16 NBand, 
                    [In(), Out()] ref int Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// StartHour and StopHour are required strings copied back. Address and Svr are 16-bit
        /// reference arguments, and Pwr is optional without a default.
        /// </summary>
        [DispId(1610809933)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Band(
                    [In()] System.Int16 NBand, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string StartHour, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string StopHour, 
                    [In(), Out()] ref System.Int16 Address, 
                    [In(), Out()] ref System.Int16 Svr, 
                    [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master is by value. Line, Ballast, Value, Ind and Srv are 16-bit reference arguments,
        /// and Pwr defaults to an empty string.
        /// </summary>
        [DispId(1610809944)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_OnOff_Ballast(
                    [In()] System.Int16 Master, 
                    [In(), Out()] ref System.Int16 Line, 
                    [In(), Out()] ref System.Int16 Ballast, 
                    [In(), Out()] ref System.Int16 Value, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Has the DALI_OnOff_Ballast shape with Group in the position of Ballast.
        /// </summary>
        [DispId(1610809945)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_OnOff_Group(
                    [In()] System.Int16 Master, 
                    [In(), Out()] ref System.Int16 Line, 
                    [In(), Out()] ref System.Int16 Group, 
                    [In(), Out()] ref System.Int16 Value, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// level and Fade are bytes, so only 0..255 fits. Line, Ballast, Ind and Srv are 16-bit
        /// reference arguments.
        /// </summary>
        [DispId(1610809946)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Ballast(
                    [In()] System.Int16 Master, 
                    [In(), Out()] ref System.Int16 Line, 
                    [In(), Out()] ref System.Int16 Ballast, 
                    [In(), Out()] ref byte level, 
                    [In(), Out()] ref byte Fade, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Has the DALI_Dimmer_Ballast shape with Group in the position of Ballast.
        /// </summary>
        [DispId(1610809947)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Group(
                    [In()] System.Int16 Master, 
                    [In(), Out()] ref System.Int16 Line, 
                    [In(), Out()] ref System.Int16 Group, 
                    [In(), Out()] ref byte level, 
                    [In(), Out()] ref byte Fade, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// SceneL1 and SceneL2 are typed only as System.Array, so the signature fixes neither their
        /// element type nor their rank. Both are reference arguments the object may replace. Pwr
        /// defaults to an empty string.
        /// </summary>
        [DispId(1610809948)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Go_To_Scene(
                    [In()] System.Int16 Master, 
                    [In(), Out()] ref System.Array SceneL1, 
                    [In(), Out()] ref System.Array SceneL2, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is passed by value and Srv is copied back. There is no return value.
        /// </summary>
        [DispId(1610809949)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadStatusDALI(
                    [In()] System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv);
        
        /// <summary>
        /// Every argument is a reference argument, including Master, the VARIANT_BOOL PacWrite, the
        /// 32-bit Cmd and the subCmd string. Any of them may change, and the result is a BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809968)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string FillPacket(
                    [In(), Out()] ref System.Int16 Master, 
                    [In(), Out()] ref System.Int16 Node, 
                    [In(), Out()] ref bool PacWrite, 
                    [In(), Out()] ref int Cmd, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string subCmd);
        
        /// <summary>
        /// Master is by value. Zone, Ind and Srv are 16-bit reference arguments, Value is 32 bits,
        /// and Pwr defaults to an empty string.
        /// </summary>
        [DispId(1610809979)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Digital_AV(
                    [In()] System.Int16 Master, 
                    [In(), Out()] ref System.Int16 Zone, 
                    [In(), Out()] ref int Value, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master is by value, and Zone, Ind and Srv are copied back.
        /// </summary>
        [DispId(1610809980)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Digital_AV(
                    [In()] System.Int16 Master, 
                    [In(), Out()] ref System.Int16 Zone, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv);
        
        /// <summary>
        /// Adds a 16-bit Command before the 32-bit Value, compared with Set_Digital_AV.
        /// </summary>
        [DispId(1610809981)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Analog_AV(
                    [In()] System.Int16 Master, 
                    [In(), Out()] ref System.Int16 Zone, 
                    [In(), Out()] ref System.Int16 Command, 
                    [In(), Out()] ref int Value, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Has the same shape as Read_Digital_AV plus a 16-bit Command copied back.
        /// </summary>
        [DispId(1610809982)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Analog_AV(
                    [In()] System.Int16 Master, 
                    [In(), Out()] ref System.Int16 Zone, 
                    [In(), Out()] ref System.Int16 Command, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv);
        
        /// <summary>
        /// Master is by value. Scenery, Ind and Srv are 16-bit reference arguments, and Pwr
        /// defaults to an empty string.
        /// </summary>
        [DispId(1610809983)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Scenery_AV(
                    [In()] System.Int16 Master, 
                    [In(), Out()] ref System.Int16 Scenery, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// IR_Command is typed only as System.Array and passed by reference, so the caller's array
        /// variable may be replaced.
        /// </summary>
        [DispId(1610809984)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void IR_Command_AV(
                    [In()] System.Int16 Master, 
                    [In(), Out()] ref System.Array IR_Command, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master is by value, Ind and Srv are copied back, and Pwr defaults to an empty string.
        /// </summary>
        [DispId(1610809995)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Reset_AV(
                    [In()] System.Int16 Master, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// CPU_Address is by value. Master, Node and Srv are 16-bit reference arguments, and the
        /// result is a 32-bit int.
        /// </summary>
        [DispId(1610810011)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int VirtualCpu_Address(
                    [In()] System.Int16 CPU_Address, 
                    [In(), Out()] ref System.Int16 Master, 
                    [In(), Out()] ref System.Int16 Node, 
                    [In(), Out()] ref System.Int16 Srv);
        
        /// <summary>
        /// Value is an In-only optional string defaulting to empty. Code is an optional reference
        /// string with no default. The result is a VARIANT_BOOL.
        /// </summary>
        [DispId(1610810014)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool StandbySvr([In(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Value,
            [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Ind is passed by value and Srv is copied back.
        /// </summary>
        [DispId(1610810025)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Status(
                    [In()] System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv);
        
        /// <summary>
        /// Register is a by-value 32-bit int. Bit is a byte and Value a VARIANT_BOOL, both copied
        /// back. Code is optional, and the result is a 32-bit int.
        /// </summary>
        [DispId(1610810041)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int WriteBit(
                    [In()] int Register, 
                    [In(), Out()] ref byte Bit, 
                    [In(), Out()] ref bool Value, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Master is by value. Node, Ind, Srv and Cmd are 16-bit reference arguments, and Cmd is 16
        /// bits here, unlike the 32-bit Cmd of FillPacket. SendWrite is a VARIANT_BOOL, and Pwr has
        /// a non-empty default when omitted.
        /// </summary>
        [DispId(1610810055)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SendFillPacked(
                    [In()] System.Int16 Master, 
                    [In(), Out()] ref System.Int16 Node, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out()] ref System.Int16 Cmd, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string subCmd, 
                    [In(), Out()] ref bool SendWrite,
                    [In(), Out(), Optional(), DefaultParameterValue("pippo"), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master is by value. Node, Ind and Srv are copied back, and Pwr defaults to an empty
        /// string.
        /// </summary>
        [DispId(1610810066)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SendEnabled(
                    [In()] System.Int16 Master, 
                    [In(), Out()] ref System.Int16 Node, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Address is In only. Subject and Msg are required strings copied back. Attachment
        /// defaults to an empty string, and Pwr is optional without a default.
        /// </summary>
        [DispId(1610810084)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Service_Email(
                    [In(), MarshalAs(UnmanagedType.BStr)] string Address, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Subject, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Msg, 
                    [In(), Out()] ref System.Int16 Srv,
                    [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Attachment, 
            [In(), Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master is by value. NBand, Ind and Srv are 16-bit reference arguments, and Pwr defaults
        /// to an empty string.
        /// </summary>
        [DispId(1610810095)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_BandPhonePass(
                    [In()] System.Int16 Master, 
                    [In(), Out()] ref System.Int16 NBand, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Start and stop times are split into four separate strings for hour and minute, each
        /// copied back. A positional call must pass them as start hour, start minute, stop hour,
        /// stop minute.
        /// </summary>
        [DispId(1610810096)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_BandPhonePass(
                    [In()] System.Int16 Master, 
                    [In(), Out()] ref System.Int16 NBand, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string StartHour, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string StartMinute, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string StopHour, 
                    [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string StopMinute, 
                    [In(), Out()] ref System.Int16 Ind, 
                    [In(), Out()] ref System.Int16 Srv, 
                    [In(), Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
    }
}
