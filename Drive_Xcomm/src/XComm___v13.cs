/*
 * Declares a COM interface that managed code uses to call into an unmanaged COM object identified
 * by the GUID below; no managed code here implements any member. A call goes through the runtime's
 * COM interop layer to the unmanaged object. On the way, strings marked BStr are copied into
 * BSTRs, bool values cross as VARIANT_BOOL and object results arrive as unpacked VARIANTs. Many
 * members take index and Srv or Svr arguments by reference, so the unmanaged side can write new
 * values back into the caller's variables. The interface enforces no call order: the
 * DisabledServer property, the Connect and Start calls and the operation calls can all be invoked
 * in any sequence, and any ordering rules live in the COM object.
 */
namespace Drive_Xcomm
{
    /// <summary>
    /// ComImport tells the runtime that the interface is already implemented in unmanaged code. A
    /// cast of a COM object's runtime callable wrapper to this type performs a QueryInterface for
    /// the GUID on the next line. If the GUID does not match the unmanaged interface exactly, the
    /// cast fails with an InvalidCastException. The FHidden flag only hides the interface from type
    /// library browsers. No InterfaceTypeAttribute is present, so the runtime treats it as a dual
    /// interface, reachable both through its vtable and through IDispatch.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("B7735899-B41F-4936-ACE2-885D0F896904")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public interface XComm___v13
    {
        
        #region Methods
        /// <summary>
        /// Because the interface is dual, the order of declarations fixes the vtable slots that
        /// early-bound calls use. Reordering, inserting or removing any member shifts every later
        /// slot, and calls then land on the wrong unmanaged method. This property's get and set
        /// take consecutive slots and share one DispId, which is how late-bound callers address a
        /// property pair.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x68030000)]
        bool DisabledServer
        {
            // The getter's result is marshalled from a VARIANT_BOOL, so 0 reads as false and any
            // nonzero value reads as true.
            [System.Runtime.InteropServices.DispIdAttribute(0x68030000)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // The In attribute makes the new value one-way; true crosses as VARIANT_BOOL -1 and
            // false as 0.
            [System.Runtime.InteropServices.DispIdAttribute(0x68030000)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// NCard goes by value, while Activity, VAddress and Svr go by reference, so the unmanaged
        /// side may overwrite them and the caller normally passes variables. C# lets callers drop
        /// ref on COM interface methods; the compiler then passes hidden temporaries and any
        /// written-back value is lost. Pwr and Delay are Optional with no DefaultParameterValue, so
        /// a C# caller that omits them passes null for Pwr and 0 for Delay.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030006)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Enabled_Card(int NCard, ref short Activity, ref int VAddress, ref short Svr, [System.Runtime.InteropServices.OptionalAttribute()] ref string Pwr, [System.Runtime.InteropServices.OptionalAttribute()] ref short Delay);
        
        /// <summary>
        /// VAddress is an int passed by value here, whereas Enabled_Card takes it by reference. Svr
        /// is the only required by-reference argument, and an omitted Pwr is passed as null.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030007)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadCard(int VAddress, ref short Svr, [System.Runtime.InteropServices.OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Takes no arguments and reports back only through its bool result, which is marshalled
        /// from a VARIANT_BOOL. A failing HRESULT surfaces as an exception rather than as false.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030008)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ConnectSRV();
        
        /// <summary>
        /// Has the same shape as ConnectSRV but its own DispId and vtable slot, so the two are told
        /// apart only by those numbers and their position.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030009)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ConnectWS();
        
        /// <summary>
        /// PhoneNumber is marshalled In as a BSTR, so changes made on the unmanaged side never come
        /// back. Msg, Srv and Pwr are by reference and all required here, unlike the optional Pwr
        /// of many other members.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003000F)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Send_SMS([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string PhoneNumber, ref string Msg, ref short Srv, ref string Pwr);
        
        /// <summary>
        /// Shares Send_SMS's parameter layout exactly: one In BSTR followed by by-reference Msg,
        /// Srv and Pwr. The first argument is the only one that cannot be written back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030010)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Send_E_Mail([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref string Msg, ref short Srv, ref string Pwr);
        
        /// <summary>
        /// Same layout as Send_SMS and Send_E_Mail. The three differ only in DispId and slot, so
        /// the compiler cannot catch a call to the wrong one.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030011)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Send_Fax([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FaxNumber, ref string Msg, ref short Srv, ref string Pwr);
        
        /// <summary>
        /// The object result is marshalled as a VARIANT (UnmanagedType.Struct), so its managed type
        /// depends on the variant tag returned. A numeric variant arrives boxed and an empty
        /// variant arrives as null, so callers type-check before casting. Voice is an optional
        /// short that is passed as 0 when omitted.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030017)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object LocalVoice([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg, [System.Runtime.InteropServices.OptionalAttribute()] ref short Voice);
        
        /// <summary>
        /// Has the same signature as LocalVoice, including the VARIANT result that may come back as
        /// null and the optional Voice that defaults to 0 when omitted.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030018)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object VoiceOnTheNet([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg, [System.Runtime.InteropServices.OptionalAttribute()] ref short Voice);
        
        /// <summary>
        /// IP is the only In-only argument. Port is a 32-bit int passed by reference, so it is not
        /// limited to the short range of most other numeric arguments. Srv is optional here and is
        /// passed as 0 when omitted. The result is again a VARIANT, which arrives as null when the
        /// unmanaged side returns an empty one.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003001F)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object WriteSocket([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string IP, ref int Port, ref string Msg, [System.Runtime.InteropServices.OptionalAttribute()] ref short Srv);
        
        /// <summary>
        /// Pass goes In as a BSTR, and the BSTR result is copied into a managed string and released
        /// by the interop layer. A null BSTR arrives as a null string, so callers check for null
        /// before using the result.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030026)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string SendPassword([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Pass);
        
        /// <summary>
        /// VAddress is a short here, range -32768 to 32767, unlike the int VAddress of ReadLogCard
        /// and DeleteAllMemoryAux. A value such as 40000 therefore cannot be passed to this member,
        /// and a C# cast from int would wrap it to -25536.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003002D)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadNumTransAux(short VAddress, ref short Srv);
        
        /// <summary>
        /// Srv is an int passed by reference here, not a short, so a caller that keeps Srv in a
        /// short variable for the neighbouring members needs a separate int for this call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003002E)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadLogCard(int VAddress, ref int Srv);
        
        /// <summary>
        /// Like ReadLogCard, takes Srv as an int by reference. Pwr is required, with no default to
        /// fall back on.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003002F)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DeleteAllMemoryAux(int VAddress, ref int Srv, ref string Pwr);
        
        /// <summary>
        /// Returns a 16-bit short and takes no inputs, so its value comes only from the unmanaged
        /// object's own state.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030037)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short MaxSrv();
        
        /// <summary>
        /// Same shape as MaxSrv: no inputs and a short result.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030038)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short MaxPlc();
        
        /// <summary>
        /// Ind goes by value and Srv by reference, and the result is a 32-bit int rather than a
        /// short.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030039)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int PlcType(short Ind, ref short Srv);
        
        [System.Runtime.InteropServices.DispIdAttribute(0x6003003A)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int DT([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref bool ShortDt, [System.Runtime.InteropServices.OptionalAttribute()] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] ref string Code);
        
        [System.Runtime.InteropServices.DispIdAttribute(0x6003003B)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string WK0(short Address, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] ref string Code);
        
        /// <summary>
        /// Address goes In as a BSTR while Ind and Srv go by reference. The bool result is
        /// marshalled from a VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003003E)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool PLC_IN([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv);
        
        /// <summary>
        /// Has a parameter list identical to PLC_IN; only the DispId and vtable slot tell the two
        /// apart. Swapping their declarations would swap which unmanaged method each name reaches
        /// for early-bound callers.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003003F)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool PLC_OUT([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv);
        
        [System.Runtime.InteropServices.DispIdAttribute(0x60030042)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool WR([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] ref string Code);
        
        [System.Runtime.InteropServices.DispIdAttribute(0x60030043)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SV([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] ref string Code);
        
        [System.Runtime.InteropServices.DispIdAttribute(0x60030044)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int EV([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv);
        
        [System.Runtime.InteropServices.DispIdAttribute(0x60030045)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string WK1(short Address, [System.Runtime.InteropServices.OptionalAttribute()] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] ref string Code);
        
        [System.Runtime.InteropServices.DispIdAttribute(0x60030046)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool MX([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv);
        
        [System.Runtime.InteropServices.DispIdAttribute(0x60030047)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool MY([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] ref string Code);
        
        [System.Runtime.InteropServices.DispIdAttribute(0x60030048)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool IH(short Address, ref short Ind, ref short Srv);
        
        [System.Runtime.InteropServices.DispIdAttribute(0x60030049)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool OH(short Address, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] ref string Code);
        
        [System.Runtime.InteropServices.DispIdAttribute(0x6003004C)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool WL([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] ref string Code);
        
        [System.Runtime.InteropServices.DispIdAttribute(0x6003004D)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int LDT([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref bool ShortDt, [System.Runtime.InteropServices.OptionalAttribute()] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] ref string Code);
        
        [System.Runtime.InteropServices.DispIdAttribute(0x6003004E)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool K0(short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] ref string Code);
        
        [System.Runtime.InteropServices.DispIdAttribute(0x6003004F)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool K1(short Ind, [System.Runtime.InteropServices.OptionalAttribute()] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] ref string Code);
        
        /// <summary>
        /// Point is In-only. Value and Code are optional strings passed by reference, null when a
        /// C# caller omits them, and the result is a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003005F)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string DataPoint([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Point, [System.Runtime.InteropServices.OptionalAttribute()] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] ref string Code);
        
        /// <summary>
        /// Takes a single In BSTR and returns a BSTR, with no by-reference arguments, so nothing is
        /// written back into the caller's variables.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003006F)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string Send_Log([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg);
        
        /// <summary>
        /// Returns a 16-bit short with no inputs, like MaxSrv and MaxPlc.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030077)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short MaxEny();
        
        /// <summary>
        /// Ind goes by value and Srv by reference, and the result comes back as a BSTR copied into
        /// a managed string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030080)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string EnergyData(short Ind, ref short Srv);
        
        /// <summary>
        /// The In-only Value comes first here, ahead of the by-reference Ind and Srv, and Code is
        /// optional. Callers porting arguments from DataPoint, where Value is second and optional,
        /// must reorder them.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030081)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string AuxEnergy([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Code);
        
        /// <summary>
        /// Takes a short Address by value and returns a short, so the result cannot exceed 32767.
        /// VirtualAddress, by contrast, returns an int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030082)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short CPU_Address(short Address, ref short Srv);
        
        /// <summary>
        /// Num_card is In-only. level, Data and Ora are required by-reference strings that the
        /// unmanaged side may overwrite. XData1 and XData2 are optional and are passed as null when
        /// omitted, and a short is returned.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003008A)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short Local_card([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Num_card, ref string level, ref string Data, ref string Ora, [System.Runtime.InteropServices.OptionalAttribute()] ref string XData1, [System.Runtime.InteropServices.OptionalAttribute()] ref string XData2);
        
        /// <summary>
        /// Num_Fascia goes by value; Inizio and Fine are strings and Address and Svr are shorts,
        /// all by reference, and Pwr is optional. Set_Band has the same layout with differently
        /// named strings.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003008B)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_Fasce(short Num_Fascia, ref string Inizio, ref string Fine, ref short Address, ref short Svr, [System.Runtime.InteropServices.OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Code is a 32-bit int passed by value. Data is optional and by reference, so the
        /// unmanaged side can hand a string back through it only when the caller supplies a
        /// variable.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030093)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Busy(int Code, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Data);
        
        /// <summary>
        /// NameFile is In-only and Srv is optional here, so a call with only the file name passes
        /// Srv as 0.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030094)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void FrameCapture([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string NameFile, [System.Runtime.InteropServices.OptionalAttribute()] ref short Srv);
        
        /// <summary>
        /// Unlike FrameCapture, NameFile is passed by reference and comes second, after the short
        /// TimeRecorder. Srv is again optional and defaults to 0.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030095)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void VideoCapture(short TimeRecorder, ref string NameFile, [System.Runtime.InteropServices.OptionalAttribute()] ref short Srv);
        
        /// <summary>
        /// Value is a short passed by value, so it must lie within -32768 to 32767. Srv is optional
        /// and is passed as 0 when omitted.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030096)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetUpperLimit(short Value, [System.Runtime.InteropServices.OptionalAttribute()] ref short Srv);
        
        /// <summary>
        /// Mirrors SetUpperLimit's signature. Nothing in this interface checks how the two values
        /// relate; any such check happens on the unmanaged side.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030097)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetLowerLimit(short Value, [System.Runtime.InteropServices.OptionalAttribute()] ref short Srv);
        
        /// <summary>
        /// Destination is a 32-bit int by value, NameFile is a by-reference string and Srv is
        /// optional.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030098)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MyVideo(int Destination, ref string NameFile, [System.Runtime.InteropServices.OptionalAttribute()] ref short Srv);
        
        /// <summary>
        /// Takes a short and returns an int. Storing the result in a short would truncate any value
        /// above 32767; for example, 70000 becomes 4464 under an unchecked cast.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003009E)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int VirtualAddress(short CPU_Address, ref short Srv);
        
        /// <summary>
        /// Returns a 32-bit float. Process is an int by value and Srv goes by reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600300A3)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        float TaskTime(int Process, ref short Srv);
        
        /// <summary>
        /// Takes one In BSTR, Command, and returns a BSTR. SysCnfAux and SysCnfPlc add an optional
        /// by-reference Value to this shape.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600300A4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string SysCnf([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Command);
        
        /// <summary>
        /// Address is a short by value, while Ind and Srv go by reference, and the result is a
        /// BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600300B1)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string MSV(short Address, ref short Ind, ref short Srv);
        
        /// <summary>
        /// Same leading parameters as MSV, plus optional by-reference Value and Code that are
        /// passed as null when a C# caller omits them.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600300B2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string MEV(short Address, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] ref string Code);
        
        /// <summary>
        /// Ind is a short passed by value here, while ResetOneInput takes Ind by reference. Srv and
        /// the required Pwr go by reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600300BA)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ResetInput(short Ind, ref short Srv, ref string Pwr);
        
        /// <summary>
        /// ValueLed goes by value, while ValueBuzzer, Ind and Srv are shorts passed by reference,
        /// and Pwr is required. All the numbers are 16-bit shorts.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600300C2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetLedPRX(short ValueLed, ref short ValueBuzzer, ref short Ind, ref short Srv, ref string Pwr);
        
        /// <summary>
        /// Num_Inp goes by value, with Ind, Srv and Pwr all required and by reference.
        /// ResetOneInputIO extends this list with MasterIO, SlaveIO and the IS_Slave flag.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600300CA)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ResetOneInput(short Num_Inp, ref short Ind, ref short Srv, ref string Pwr);
        
        /// <summary>
        /// Value is an In BSTR, TimeOFF is a short by reference and Pwr is optional.
        /// WriteDSPBackLight has the identical layout, so only the DispId and slot separate them.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600300D2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteDSPBuzzer([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, ref short TimeOFF, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Same signature as WriteDSPBuzzer; an omitted Pwr is passed as null.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600300D3)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteDSPBackLight([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, ref short TimeOFF, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Takes ten parameters. The In message string comes first, then eight by-reference shorts:
        /// Num_Line, the five mode and time values named for line, buzzer and LED, then Ind and
        /// Srv. An optional Pwr comes last. Because the shorts share one type, a positional caller
        /// that swaps two of them still compiles, so named arguments are the safer way to call
        /// this.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600300D4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DSPWriteMsg([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg, ref short Num_Line, ref short LineMode, ref short BuzzMode, ref short BuzzTime, ref short LedMode, ref short LedTime, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Takes three line strings, the first In-only and the other two by reference. Num_Line
        /// from DSPWriteMsg is dropped, and the five mode and time shorts follow in the same order
        /// as there.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600300D5)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DSPWrite3Msg([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string MsgL1, ref string MsgL2, ref string MsgL3, ref short LineMode, ref short BuzzMode, ref short BuzzTime, ref short LedMode, ref short LedTime, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Adds MsgL4 by reference after MsgL3 and otherwise keeps DSPWrite3Msg's order: five mode
        /// and time shorts, Ind, Srv and an optional Pwr.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600300D6)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DSPWrite4Msg([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string MsgL1, ref string MsgL2, ref string MsgL3, ref string MsgL4, ref short LineMode, ref short BuzzMode, ref short BuzzTime, ref short LedMode, ref short LedTime, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Ind goes by value and Srv by reference; Pwr is optional and is passed as null when
        /// omitted.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600300D7)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadDisplay(short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Button is a short by value; Ind and Srv follow by reference, then an optional Pwr.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600300DF)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ResetButtonDSP(short Button, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Value is optional and by reference, so when a variable is supplied the unmanaged side
        /// can return a second string besides the BSTR result.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600300F0)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string SysCnfAux([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Command, [System.Runtime.InteropServices.OptionalAttribute()] ref string Value);
        
        /// <summary>
        /// Same layout as SysCnfAux: an In Command, an optional by-reference Value and a BSTR
        /// result.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600300F1)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string SysCnfPlc([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Command, [System.Runtime.InteropServices.OptionalAttribute()] ref string Value);
        
        /// <summary>
        /// Takes one In-only BSTR and returns nothing, so the caller gets neither a result nor a
        /// written-back value from this call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600300F2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ProcessName([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);
        
        /// <summary>
        /// WordOut is a by-reference string that comes first, ahead of Ind and Srv, and Pwr is
        /// optional.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600300FA)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetAllOutput(ref string WordOut, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Code is a 32-bit int by value, followed by Ind and Srv by reference. Value and Pwr are
        /// both optional and are passed as null when omitted.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600300FB)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SubCode(int Code, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Value is a short by value, then Ind and Srv by reference and an optional Pwr.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600300FC)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadLogCassaforte(short Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Takes nine parameters. CodeImp goes by value, while CardNum, level, FlagControl,
        /// DateScad, HourScad and Timeframes are required and by reference. Data1 and Data2 are
        /// optional ints that are passed as 0 when omitted. DateScad and HourScad are plain
        /// strings, so their format is decided on the unmanaged side and nothing here checks it.
        /// Returns a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030112)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string WriteCard(int CodeImp, ref int CardNum, ref short level, ref string FlagControl, ref string DateScad, ref string HourScad, ref short Timeframes, [System.Runtime.InteropServices.OptionalAttribute()] ref int Data1, [System.Runtime.InteropServices.OptionalAttribute()] ref int Data2);
        
        /// <summary>
        /// Carries a second code and level pair, CodeB and LivB, as optional parameters after Pwr;
        /// when omitted they are passed as 0, and Pwr as null. A C# caller that wants CodeB without
        /// Pwr must use a named argument.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003011B)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteValidCode(int CodeA, ref short LivA, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Pwr, [System.Runtime.InteropServices.OptionalAttribute()] ref int CodeB, [System.Runtime.InteropServices.OptionalAttribute()] ref short LivB);
        
        /// <summary>
        /// Address is In-only, value1 and value2 are required by reference, and Ind and Srv follow.
        /// Code and value3 through Value8 are optional and are passed as null when omitted. The
        /// mixed casing of value3 against Value4 matters to callers using named arguments, because
        /// C# parameter names are case-sensitive.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030126)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string MDT([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref string value1, ref string value2, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Code, [System.Runtime.InteropServices.OptionalAttribute()] ref string value3, [System.Runtime.InteropServices.OptionalAttribute()] ref string Value4, [System.Runtime.InteropServices.OptionalAttribute()] ref string Value5, [System.Runtime.InteropServices.OptionalAttribute()] ref string Value6, [System.Runtime.InteropServices.OptionalAttribute()] ref string Value7, [System.Runtime.InteropServices.OptionalAttribute()] ref string Value8);
        
        /// <summary>
        /// Value is a 32-bit int here, unlike the short Value of SetUpperLimit and SetLowerLimit,
        /// so it accepts numbers beyond 32767.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003012F)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetOutPrx(int Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Pwr);
        
        [System.Runtime.InteropServices.DispIdAttribute(0x6003013E)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool WY([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] ref string Code);
        
        /// <summary>
        /// Returns an unsigned 8-bit byte, 0 to 255, from one In BSTR, with no Srv argument and
        /// nothing written back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030147)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte ByteDecode([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string CodeByte);
        
        /// <summary>
        /// Value goes In as a BSTR, Ind and Srv go by reference and Pwr is optional.
        /// WriteEnabledCnfDSP and WriteDSPSetting share this layout.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030150)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CommandScene([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Takes only Ind by value and Srv by reference, and returns nothing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030151)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadDimmer(short Ind, ref short Srv);
        
        /// <summary>
        /// Register goes by value, while Value, Ind and Srv are passed by reference. Because Value
        /// is by reference, the unmanaged side may change the caller's variable after the call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030152)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteDimmer(short Register, ref short Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Has no arguments and no result, so failure can only surface as an exception. For methods
        /// declared this way, the interop layer turns a failing HRESULT into a COMException.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003015B)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void StartServer();
        
        /// <summary>
        /// Same shape as StartServer: no arguments, no result, and failures arrive only as
        /// exceptions.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003015C)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void StartWorkstation();
        
        /// <summary>
        /// myName is In-only. ISActive is a bool passed by reference and crossing as VARIANT_BOOL,
        /// so the unmanaged side can return a flag besides the int result.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003015D)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SerchApp([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string myName, ref bool ISActive);
        
        /// <summary>
        /// lForm is handed to the unmanaged side as an IDispatch pointer. Because it is passed by
        /// reference, the unmanaged side may also replace the object the caller's variable refers
        /// to.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030177)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void LockMouse([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object lForm);
        
        /// <summary>
        /// Takes no arguments. Nothing in this interface ties it to an earlier LockMouse call or
        /// requires the two to be balanced.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030178)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void UnlockMouse();
        
        /// <summary>
        /// Flag is a short by value and Value is optional and by reference. The bool result is
        /// marshalled from a VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030189)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool Ext_Process_Flag(short Flag, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Value);
        
        /// <summary>
        /// Same layout as CommandScene: an In BSTR, Ind and Srv by reference, and an optional Pwr.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030192)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteEnabledCnfDSP([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Same layout again, with the In string named Code instead of Value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030193)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteDSPSetting([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Code, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Cmd goes In as a BSTR, Id and Srv go by reference and Value is optional.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003019C)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MultimediaPlayer([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Cmd, ref short Id, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Value);
        
        /// <summary>
        /// key is a short by value, followed by four required by-reference strings: name1, name2,
        /// nameValue and Value. The result is a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003019E)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string IntSyswin(short key, ref string name1, ref string name2, ref string nameValue, ref string Value);
        
        /// <summary>
        /// CounterIn1, CounterIn2 and CounterIn3 share one signature and differ only in DispId and
        /// slot. ReadCounter takes the same Ind and Srv but returns nothing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600301A8)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string CounterIn1(short Ind, ref short Srv);
        
        /// <summary>
        /// Same signature as CounterIn1; a null BSTR result arrives as a null string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600301A9)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string CounterIn2(short Ind, ref short Srv);
        
        /// <summary>
        /// Same signature as CounterIn1 and CounterIn2.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600301AA)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string CounterIn3(short Ind, ref short Srv);
        
        /// <summary>
        /// Takes Ind by value and Srv by reference and has no result.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600301AB)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadCounter(short Ind, ref short Srv);
        
        /// <summary>
        /// Returns a BSTR with no inputs, so its content comes only from the unmanaged object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600301AC)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ObjVersion();
        
        /// <summary>
        /// NumReg is a short passed by reference before Ind and Srv. Value carries a
        /// DefaultParameterValue of an empty string, so a C# caller that omits it passes "" rather
        /// than null. Code has no default and is passed as null when omitted.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600301BB)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int DTHP([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short NumReg, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] ref string Code);
        
        /// <summary>
        /// Returns a Drive_Xcomm.Flag, the same type WordDecode returns. Address is a short by
        /// value, and Ind and Srv go by reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600301BC)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        Drive_Xcomm.Flag HP_ReadIO(short Address, ref short Ind, ref short Srv);
        
        /// <summary>
        /// Registry is In-only, and Root, key, Section and nameValue are required and by reference.
        /// Value is optional with a default of "*", which a C# caller passes when it omits Value.
        /// The result is a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600301C6)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string XML([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Registry, ref string Root, ref string key, ref string Section, ref string nameValue, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("*")] ref string Value);
        
        /// <summary>
        /// Buffer is an int by value, and the result is a 32-bit float, like TaskTime's.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600301D9)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        float BufferCount(int Buffer, ref short Ind, ref short Srv);
        
        /// <summary>
        /// Pause is an int with a C# default of 10, so CallFilter() with no arguments passes 10.
        /// The In attribute makes it one-way, and nothing comes back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600301DB)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CallFilter([System.Runtime.InteropServices.InAttribute()] int Pause = 10);
        
        /// <summary>
        /// Index goes by value, Ind and Srv by reference, and Pwr is optional.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600301E6)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadDaikinMode(short Index, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Command is an int by value, and Value is a required by-reference string placed ahead of
        /// Ind and Srv, so the unmanaged side can return text through it. HP_WriteConfiguration
        /// adds a required Pwr to the same list.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600301F1)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HP_ReadConfiguration(int Command, ref string Value, ref short Ind, ref short Srv);
        
        /// <summary>
        /// Has the same leading parameters as HP_ReadConfiguration, with Pwr required at the end.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600301F2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HP_WriteConfiguration(int Command, ref string Value, ref short Ind, ref short Srv, ref string Pwr);
        
        /// <summary>
        /// DayWeek goes by value, then Master, Node, Ind and Srv by reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600301F3)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HP_ReadChrono(short DayWeek, ref short Master, ref short Node, ref short Ind, ref short Srv);
        
        /// <summary>
        /// Takes fifteen parameters: Master by value, then Node, Group, Hour1 to Hour8, DayWeek,
        /// Ind and Srv as by-reference shorts, and a required Pwr. DayWeek comes after the hours
        /// here but first in HP_ReadChrono, so code that copies arguments between the two must not
        /// reuse positions.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600301F4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HP_WriteChrono(short Master, ref short Node, ref short Group, ref short Hour1, ref short Hour2, ref short Hour3, ref short Hour4, ref short Hour5, ref short Hour6, ref short Hour7, ref short Hour8, ref short DayWeek, ref short Ind, ref short Srv, ref string Pwr);
        
        /// <summary>
        /// IS_Slave is a bool passed by reference, crossing as VARIANT_BOOL, and sits between
        /// SlaveIO and Ind. Every other parameter is a short except the required Pwr.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600301F5)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ResetOneInputIO(short Num_Inp, ref short MasterIO, ref short SlaveIO, ref bool IS_Slave, ref short Ind, ref short Srv, ref string Pwr);
        
        /// <summary>
        /// Mode is a byte (0 to 255) by value, and Channel, Value, Delay1, Delay2, Ind and Srv are
        /// shorts by reference. Attended is optional with no default, so omitting it passes false.
        /// Pwr defaults to an empty string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030200)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DMX_SetValue(byte Mode, ref short Channel, ref short Value, ref short Delay1, ref short Delay2, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref bool Attended, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// Same leading Mode and Channel as DMX_SetValue, followed by Ind and Srv.
        /// DMX_ReadDefaultValue has an identical list.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030201)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DMX_ReadValue(byte Mode, ref short Channel, ref short Ind, ref short Srv);
        
        /// <summary>
        /// Same signature as DMX_ReadValue; only the DispId and slot distinguish the two.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030202)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DMX_ReadDefaultValue(byte Mode, ref short Channel, ref short Ind, ref short Srv);
        
        /// <summary>
        /// Value is a byte here, 0 to 255, while DMX_SetValue takes a short Value. An unchecked C#
        /// cast from short to byte drops the high bits, so 300 becomes 44 when moved from one to
        /// the other.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030203)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DMX_WriteDefaultValue(byte Mode, ref short Channel, ref byte Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// Ind goes by value and Srv by reference, and Pwr is optional with an empty-string
        /// default.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030204)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DMX_Reset(short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// XC_Code goes by value. The Data string and Ind, which is an int here rather than a
        /// short, go by reference. ReadValue has the identical signature, so the unmanaged side may
        /// fill Data in either call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003020F)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteValue(int XC_Code, ref string Data, ref int Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// Same signature as WriteValue, including the int Ind and the optional Pwr that defaults
        /// to an empty string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030210)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadValue(int XC_Code, ref string Data, ref int Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// Takes an int by value and returns the same Flag type as HP_ReadIO, with no Srv argument.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030211)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        Drive_Xcomm.Flag WordDecode(int WordValue);
        
        /// <summary>
        /// Master is optional with a default of 5, which a C# caller passes when it omits Master.
        /// Pwr follows with no default and is passed as null. VAddress is an int by reference, as
        /// in Enabled_Card.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003021C)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Enabled_Phone([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone, ref short Activity, ref int VAddress, ref short Svr, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(5)))] ref short Master, [System.Runtime.InteropServices.OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Ind is an int by value. Pwr defaults to an empty string, and MasterHP, a bool without a
        /// default, is passed as false when omitted.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003021D)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DeleteGsmLog(int Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] ref string Pwr, [System.Runtime.InteropServices.OptionalAttribute()] ref bool MasterHP);
        
        /// <summary>
        /// NumLog is an optional int that a C# caller passes as 65535 when omitted. It sits after
        /// Pwr and MasterHP, so supplying it alone needs a named argument.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003021E)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadGsmLog(int Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] ref string Pwr, [System.Runtime.InteropServices.OptionalAttribute()] ref bool MasterHP, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(65535)] ref int NumLog);
        
        /// <summary>
        /// MasterHP here is a short with a default of 0, unlike the bool MasterHP of DeleteGsmLog
        /// and ReadGsmLog. C# will not convert true or false to it implicitly.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003021F)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CheckPhone([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone, ref int Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// Ind is an int by value here, whereas CheckPhone takes it by reference. MasterHP is again
        /// a short with a default of 0.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030220)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadPhone(int Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// Has the same signature as ReadPhone, so the compiler cannot catch a call to the wrong
        /// one.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030221)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DeleteAllPhone(int Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// NameFile is In-only. MyMonth is an optional byte, passed as 0 when omitted, while MyYear
        /// and RootData are optional strings passed as null. The month is a byte and the year a
        /// string, so each needs its own conversion before the call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030222)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Log_Show([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string NameFile, [System.Runtime.InteropServices.OptionalAttribute()] ref byte MyMonth, [System.Runtime.InteropServices.OptionalAttribute()] ref string MyYear, [System.Runtime.InteropServices.OptionalAttribute()] ref string RootData);
        
        /// <summary>
        /// Compared with Send_SMS, adds Ind between Msg and Srv; otherwise the layout is the same,
        /// with Pwr required.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003022A)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Send_SMS_HP([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string PhoneNumber, ref string Msg, ref short Ind, ref short Srv, ref string Pwr);
        
        /// <summary>
        /// Takes and returns an int, with no Srv. IntegertoWord has the same shape, so a call to
        /// the wrong one still compiles.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030235)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int WordToInteger(int Valore);
        
        /// <summary>
        /// Same int-to-int shape as WordToInteger.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030236)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int IntegertoWord(int Value);
        
        /// <summary>
        /// Compared with Enabled_Phone, inserts TimeFrame between Activity and VAddress; Master
        /// again defaults to 5 when omitted.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030241)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Enabled_PhonePass([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone, ref short Activity, ref short TimeFrame, ref int VAddress, ref short Svr, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(5)))] ref short Master, [System.Runtime.InteropServices.OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// NBand is a short by value and Ind an int by reference. Pwr defaults to an empty string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003024C)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Read_Band(short NBand, ref int Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// Same layout as Set_Fasce. Pwr has no default, so an omitted one is passed as null.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003024D)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_Band(short NBand, ref string StartHour, ref string StopHour, ref short Address, ref short Svr, [System.Runtime.InteropServices.OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// Master goes by value, while Line, Ballast, Value, Ind and Srv go by reference.
        /// DALI_OnOff_Group differs only by having Group in place of Ballast.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030258)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DALI_OnOff_Ballast(short Master, ref short Line, ref short Ballast, ref short Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// Same list as DALI_OnOff_Ballast with Group in the third position, so both take the same
        /// argument types in the same order.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030259)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DALI_OnOff_Group(short Master, ref short Line, ref short Group, ref short Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// level and Fade are bytes, 0 to 255, unlike the short Value of the DALI_OnOff calls.
        /// Larger values must be clamped before the call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003025A)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Ballast(short Master, ref short Line, ref short Ballast, ref byte level, ref byte Fade, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// Same list as DALI_Dimmer_Ballast with Group in place of Ballast.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003025B)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Group(short Master, ref short Line, ref short Group, ref byte level, ref byte Fade, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// SceneL1 and SceneL2 are System.Array references marshalled as SAFEARRAYs. The
        /// SAFEARRAY's element type follows the managed array's element type at run time, and this
        /// declaration does not fix which type the unmanaged side accepts.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003025C)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DALI_Go_To_Scene(short Master, ref System.Array SceneL1, ref System.Array SceneL2, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// Takes Ind by value and Srv by reference, and returns nothing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003025D)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HP_ReadStatusDALI(short Ind, ref short Srv);
        
        /// <summary>
        /// All five parameters go by reference, including Master, and the result is a BSTR. Cmd is
        /// an int here but a short in SendFillPacked.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030270)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string FillPacket(ref short Master, ref short Node, ref bool PacWrite, ref int Cmd, ref string subCmd);
        
        /// <summary>
        /// Value is an int by reference and Zone a short; Pwr is optional with an empty-string
        /// default.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003027B)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_Digital_AV(short Master, ref short Zone, ref int Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// Takes Master by value and Zone, Ind and Srv by reference, with no Pwr.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003027C)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Read_Digital_AV(short Master, ref short Zone, ref short Ind, ref short Srv);
        
        /// <summary>
        /// Compared with Set_Digital_AV, adds Command between Zone and Value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003027D)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_Analog_AV(short Master, ref short Zone, ref short Command, ref int Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// Same as Read_Digital_AV with Command added after Zone.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003027E)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Read_Analog_AV(short Master, ref short Zone, ref short Command, ref short Ind, ref short Srv);
        
        /// <summary>
        /// Scenery is a short by reference after Master; Pwr defaults to an empty string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003027F)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_Scenery_AV(short Master, ref short Scenery, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// IR_Command is a System.Array by reference, marshalled as a SAFEARRAY like the DALI scene
        /// arrays.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60030280)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void IR_Command_AV(short Master, ref System.Array IR_Command, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// Master goes by value, then Ind and Srv by reference and an optional Pwr.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003028B)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Reset_AV(short Master, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// Takes the short CPU_Address by value, with Master, Node and Srv by reference, and
        /// returns an int, like VirtualAddress.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003029B)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int VirtualCpu_Address(short CPU_Address, ref short Master, ref short Node, ref short Srv);
        
        /// <summary>
        /// Value is an optional by-value BSTR that defaults to an empty string, followed by an
        /// optional by-reference Code. The result is a bool.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6003029E)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool StandbySvr([System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, [System.Runtime.InteropServices.OptionalAttribute()] ref string Code);
        
        /// <summary>
        /// Takes Ind by value and Srv by reference, and returns nothing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600302A9)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Status(short Ind, ref short Srv);
        
        /// <summary>
        /// Register is an int by value. Bit is a byte and Value a bool, both by reference, and
        /// Value crosses as VARIANT_BOOL. An int is returned and Code is optional.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600302B9)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int WriteBit(int Register, ref byte Bit, ref bool Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref string Code);
        
        /// <summary>
        /// Pwr has a non-empty string default, so a C# call that omits it passes that literal
        /// rather than null or an empty string. The bool SendWrite comes just before it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600302C7)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SendFillPacked(short Master, ref short Node, ref short Ind, ref short Srv, ref short Cmd, ref string subCmd, ref bool SendWrite, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("pippo")] ref string Pwr);
        
        /// <summary>
        /// Master goes by value, Node, Ind and Srv by reference, and Pwr defaults to an empty
        /// string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600302D2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SendEnabled(short Master, ref short Node, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// Address is In-only, and Subject, Msg and Srv go by reference. Attachment defaults to an
        /// empty string, while Pwr after it has no default and is passed as null when omitted.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600302E4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Service_Email([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref string Subject, ref string Msg, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] ref string Attachment, [System.Runtime.InteropServices.OptionalAttribute()] ref string Pwr);
        
        /// <summary>
        /// NBand is passed by reference here, whereas Read_Band takes it by value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600302EF)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Read_BandPhonePass(short Master, ref short NBand, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] ref string Pwr);
        
        /// <summary>
        /// Hours and minutes travel as four separate strings rather than the combined StartHour and
        /// StopHour of Set_Band, so a time such as 07:30 must be split into "07" and "30" before
        /// the call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x600302F0)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_BandPhonePass(short Master, ref short NBand, ref string StartHour, ref string StartMinute, ref string StopHour, ref string StopMinute, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] ref string Pwr);
        #endregion
    }
}
