/*
 * Declares the managed face of one COM dual interface so that .NET code can call into a COM object
 * through early-bound vtable calls or late-bound IDispatch calls. Callers get an object from COM,
 * cast it to this interface, and the runtime routes each member to the COM object, marshaling
 * strings as BSTR, bool as VARIANT_BOOL and object as VARIANT. Most methods take a by-value input
 * and then a run of [In, Out] ref arguments, so results come back through both the return value
 * and the caller's variables. The interface holds no state of its own; any state between calls
 * lives inside the COM object.
 */
namespace Drive_Xcomm {
    using System.Runtime.InteropServices;
    using System;
    
    
    /// <summary>
    /// ComImport means no managed class implements this interface: a cast of a COM object to it
    /// makes the runtime call QueryInterface with the Guid below, and a COM object that does not
    /// answer for that IID makes the cast throw InvalidCastException. With no InterfaceType
    /// attribute the interface is treated as dual, so early-bound calls go through the vtable in
    /// declaration order: reordering, inserting or removing members shifts every later slot and
    /// sends calls to the wrong COM method. The TypeLibType flag value marks the interface as
    /// hidden in the type library.
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("BD7B3BB5-EABB-4BDB-AD12-1E82A01FDFF3")]
    [TypeLibTypeAttribute(0x0010)]
    public interface XComm___v48 {
        
        /// <summary>
        /// One DispId is shared by the getter and the setter, as COM does for a property get/put
        /// pair; late-bound callers pick the accessor by the invoke kind, not by a separate id. The
        /// bool is marshaled as VARIANT_BOOL, so the COM side uses -1 for true and 0 for false.
        /// </summary>
        [DispIdAttribute(0x68030000)]
        bool DisabledServer {
            // InternalCall with no body is how the runtime is told to supply the COM call stub
            // itself; the accessor must stay declared before the setter to keep the vtable slots
            // in the right order.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(0x68030000)]
            get;
            // The setter passes the new value in only; reading the property back after setting it
            // asks the COM object again rather than returning a cached copy.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(0x68030000)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// NCard goes in by value, while Activity, VAddress and Svr are in/out, so whatever the COM
        /// object writes into them replaces the caller's values after the call. Pwr and Delay carry
        /// [Optional]: a C# caller may leave them off and the compiler fills them in, since a ref
        /// argument cannot be omitted otherwise.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030006)]
        void Enabled_Card([InAttribute()] int NCard, [InAttribute()] [OutAttribute()] ref short Activity, [InAttribute()] [OutAttribute()] ref int VAddress, [InAttribute()] [OutAttribute()] ref short Svr, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr, [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref short Delay);
        
        /// <summary>
        /// VAddress is an int here; Svr and Pwr come back changed if the COM object writes them.
        /// Because Pwr is an optional ref BSTR, the caller's string variable may refer to a new
        /// string after the call returns.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030007)]
        void ReadCard([InAttribute()] int VAddress, [InAttribute()] [OutAttribute()] ref short Svr, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes no arguments and returns a VARIANT_BOOL that the runtime turns into a .NET bool; a
        /// failing HRESULT instead surfaces as an exception, so a false return and a thrown
        /// exception are two different outcomes to handle.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030008)]
        bool ConnectSRV();
        
        /// <summary>
        /// Same shape as ConnectSRV, with its own DispId, so late-bound and early-bound callers
        /// both reach a separate COM entry point.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030009)]
        bool ConnectWS();
        
        /// <summary>
        /// PhoneNumber is in only, so any change the COM object makes to it is not seen by the
        /// caller; Msg, Srv and Pwr are in/out and may all be rewritten. None of the four is
        /// optional, so each must be supplied.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003000F)]
        void Send_SMS([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string PhoneNumber, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Msg, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same argument layout as Send_SMS: one in-only BSTR followed by Msg, Srv and Pwr as
        /// in/out, with Srv a short.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030010)]
        void Send_E_Mail([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Address, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Msg, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Mirrors the two methods above argument for argument; only the DispId and the name of the
        /// first BSTR differ, so a caller can share the same variables across all three.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030011)]
        void Send_Fax([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string FaxNumber, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Msg, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// The return is marshaled as a VARIANT, so the managed object's runtime type depends on
        /// the VARIANT type the COM object sets: an empty VARIANT comes back as null, a VT_I4 as an
        /// int, a BSTR as a string. Callers must test the type before casting.
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030017)]
        object LocalVoice([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Msg, [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref short Voice);
        
        /// <summary>
        /// Like LocalVoice, returns a VARIANT as object and takes an optional in/out Voice short
        /// that a caller may omit.
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030018)]
        object VoiceOnTheNet([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Msg, [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref short Voice);
        
        /// <summary>
        /// IP is passed in by value, while Port, Msg and the optional Srv are in/out; Port is an
        /// int, so the full 32-bit range is carried both ways. The result is a VARIANT, handled as
        /// for LocalVoice.
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003001F)]
        object WriteSocket([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string IP, [InAttribute()] [OutAttribute()] ref int Port, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Msg, [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref short Srv);
        
        /// <summary>
        /// One BSTR in, one BSTR back: the runtime copies the returned BSTR into a managed string
        /// and frees the unmanaged one, so the caller owns only the managed result.
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030026)]
        string SendPassword([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Pass);
        
        /// <summary>
        /// VAddress is a short here although ReadCard and ReadLogCard take an int, so a value above
        /// 32767 must not be narrowed blindly: an unchecked cast of 40000 to short gives -25536.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003002D)]
        void ReadNumTransAux([InAttribute()] short VAddress, [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Srv is an int in this method, not a short as in most others, so the caller's variable
        /// passed by ref must be declared int or the call will not compile.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003002E)]
        void ReadLogCard([InAttribute()] int VAddress, [InAttribute()] [OutAttribute()] ref int Srv);
        
        /// <summary>
        /// Srv is again an int and Pwr is a required in/out BSTR; VAddress is in only.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003002F)]
        void DeleteAllMemoryAux([InAttribute()] int VAddress, [InAttribute()] [OutAttribute()] ref int Srv, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Returns a 16-bit count straight from the COM call; the value fits in -32768 to 32767 and
        /// needs no further conversion.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030037)]
        short MaxSrv();
        
        /// <summary>
        /// Same shape as MaxSrv: no arguments and a short result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030038)]
        short MaxPlc();
        
        /// <summary>
        /// Ind goes in by value and Srv is in/out; the int return comes back through the retval
        /// slot, with a failing HRESULT raised as an exception instead of a return value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030039)]
        int PlcType([InAttribute()] short Ind, [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Address goes in as a BSTR, Ind and Srv are required in/out shorts, and ShortDt, Value
        /// and Code are optional in/out values that callers may leave off. ShortDt crosses as
        /// VARIANT_BOOL.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003003A)]
        int DT([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Address, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref bool ShortDt, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address is a short here; Srv is required in/out, Value and Code are optional in/out
        /// BSTRs, and the result is a BSTR copied into a managed string.
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003003B)]
        string WK0([InAttribute()] short Address, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address in as a BSTR, Ind and Srv in/out, VARIANT_BOOL result converted to bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003003E)]
        bool PLC_IN([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Address, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Identical argument list to PLC_IN, with a separate DispId.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003003F)]
        bool PLC_OUT([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Address, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Shares the Address, Ind, Srv, Value, Code layout used by several members below; Value
        /// and Code are optional in/out BSTRs.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030042)]
        bool WR([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Address, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Same arguments as WR but returns an int rather than a bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030043)]
        int SV([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Address, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Carries only Address, Ind and Srv, without the optional Value and Code pair.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030044)]
        int EV([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Address, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Takes a short Address and optional in/out Value and Code but, unlike WK0, no Srv
        /// argument; the result is a BSTR.
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030045)]
        string WK1([InAttribute()] short Address, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address, Ind and Srv only, with a bool result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030046)]
        bool MX([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Address, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Adds the optional Value and Code pair to the MX argument list.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030047)]
        bool MY([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Address, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address is a short here rather than a BSTR; Ind and Srv are in/out.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030048)]
        bool IH([InAttribute()] short Address, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Short Address with Ind, Srv and the optional Value and Code pair.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030049)]
        bool OH([InAttribute()] short Address, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Same argument list as WR, with a bool result and its own DispId.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003004C)]
        bool WL([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Address, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Same argument list and int result as DT, including the optional ShortDt VARIANT_BOOL;
        /// only the DispId separates the two for late-bound callers.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003004D)]
        int LDT([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Address, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref bool ShortDt, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Ind is in only; Srv is required in/out while Value and Code are optional.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003004E)]
        bool K0([InAttribute()] short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Like K0 but without Srv, so only the optional Value and Code can carry data back.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003004F)]
        bool K1([InAttribute()] short Ind, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Point goes in as a BSTR; Value and Code are optional in/out; the BSTR result becomes a
        /// new managed string.
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003005F)]
        string DataPoint([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Point, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// One BSTR in and one BSTR out, with no ref arguments, so the call changes none of the
        /// caller's variables.
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003006F)]
        string Send_Log([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Msg);
        
        /// <summary>
        /// Returns a short count with no arguments, like MaxSrv and MaxPlc.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030077)]
        short MaxEny();
        
        /// <summary>
        /// Ind in, Srv in/out, BSTR result.
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030080)]
        string EnergyData([InAttribute()] short Ind, [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Value goes in only here, while Ind and Srv are in/out and Code is an optional in/out
        /// BSTR.
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030081)]
        string AuxEnergy([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Value, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Takes a short and returns a short; Srv is in/out. VirtualAddress below goes the other
        /// way in types, taking a short and returning an int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030082)]
        short CPU_Address([InAttribute()] short Address, [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Num_card is in only; level, Data and Ora are required in/out BSTRs and XData1 and XData2
        /// are optional ones. A null string passed in crosses as a null BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003008A)]
        short Local_card([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Num_card, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string level, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Data, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Ora, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string XData1, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string XData2);
        
        /// <summary>
        /// Num_Fascia is in; Inizio and Fine are in/out BSTRs, Address and Svr in/out shorts, and
        /// Pwr optional. Set_Band further down has the same types in the same order.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003008B)]
        void Set_Fasce([InAttribute()] short Num_Fascia, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Inizio, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Fine, [InAttribute()] [OutAttribute()] ref short Address, [InAttribute()] [OutAttribute()] ref short Svr, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Code is an int passed in; Srv is in/out and Data an optional in/out BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030093)]
        void Busy([InAttribute()] int Code, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Data);
        
        /// <summary>
        /// NameFile goes in only; the optional Srv may be omitted by C# callers.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030094)]
        void FrameCapture([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string NameFile, [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref short Srv);
        
        /// <summary>
        /// TimeRecorder is in; NameFile is in/out here, unlike FrameCapture, so the caller's string
        /// may be replaced.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030095)]
        void VideoCapture([InAttribute()] short TimeRecorder, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string NameFile, [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref short Srv);
        
        /// <summary>
        /// A short Value goes in and the optional Srv may come back changed.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030096)]
        void SetUpperLimit([InAttribute()] short Value, [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref short Srv);
        
        /// <summary>
        /// Same signature as SetUpperLimit with a different DispId.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030097)]
        void SetLowerLimit([InAttribute()] short Value, [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref short Srv);
        
        /// <summary>
        /// Destination is an int passed in; NameFile is in/out and Srv optional.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030098)]
        void MyVideo([InAttribute()] int Destination, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string NameFile, [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref short Srv);
        
        /// <summary>
        /// Takes a short and returns an int, with Srv in/out.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003009E)]
        int VirtualAddress([InAttribute()] short CPU_Address, [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Process is an int in; the result is a 4-byte float, so a caller storing it as double
        /// gains no precision.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300A3)]
        float TaskTime([InAttribute()] int Process, [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// One BSTR command in and a BSTR result back; no ref arguments.
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300A4)]
        string SysCnf([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Command);
        
        /// <summary>
        /// Short Address in, Ind and Srv in/out, BSTR result.
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300B1)]
        string MSV([InAttribute()] short Address, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Adds the optional Value and Code pair to the MSV arguments.
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300B2)]
        string MEV([InAttribute()] short Address, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Ind in only, with Srv and a required Pwr in/out.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300BA)]
        void ResetInput([InAttribute()] short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// ValueLed is in only, while ValueBuzzer, Ind, Srv and Pwr are all in/out and required, so
        /// each needs a variable or a literal the compiler wraps in a temporary.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300C2)]
        void SetLedPRX([InAttribute()] short ValueLed, [InAttribute()] [OutAttribute()] ref short ValueBuzzer, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Num_Inp in; Ind, Srv and Pwr in/out and required.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300CA)]
        void ResetOneInput([InAttribute()] short Num_Inp, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Value is a BSTR in; TimeOFF, Ind and Srv are in/out shorts and Pwr is optional.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300D2)]
        void WriteDSPBuzzer([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Value, [InAttribute()] [OutAttribute()] ref short TimeOFF, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same argument list as WriteDSPBuzzer, reached through its own DispId.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300D3)]
        void WriteDSPBackLight([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Value, [InAttribute()] [OutAttribute()] ref short TimeOFF, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Msg goes in; the eight shorts after it are in/out and positional, so swapping two
        /// arguments of the same short type compiles silently but sends each value to the wrong
        /// slot. Pwr is optional.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300D4)]
        void DSPWriteMsg([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Msg, [InAttribute()] [OutAttribute()] ref short Num_Line, [InAttribute()] [OutAttribute()] ref short LineMode, [InAttribute()] [OutAttribute()] ref short BuzzMode, [InAttribute()] [OutAttribute()] ref short BuzzTime, [InAttribute()] [OutAttribute()] ref short LedMode, [InAttribute()] [OutAttribute()] ref short LedTime, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// MsgL1 is in only while MsgL2 and MsgL3 are in/out BSTRs; the five mode and time shorts
        /// then follow in the same order as in DSPWriteMsg, but without Num_Line.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300D5)]
        void DSPWrite3Msg([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string MsgL1, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string MsgL2, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string MsgL3, [InAttribute()] [OutAttribute()] ref short LineMode, [InAttribute()] [OutAttribute()] ref short BuzzMode, [InAttribute()] [OutAttribute()] ref short BuzzTime, [InAttribute()] [OutAttribute()] ref short LedMode, [InAttribute()] [OutAttribute()] ref short LedTime, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Adds MsgL4 to the DSPWrite3Msg layout; the short arguments keep the same positions after
        /// the fourth message.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300D6)]
        void DSPWrite4Msg([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string MsgL1, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string MsgL2, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string MsgL3, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string MsgL4, [InAttribute()] [OutAttribute()] ref short LineMode, [InAttribute()] [OutAttribute()] ref short BuzzMode, [InAttribute()] [OutAttribute()] ref short BuzzTime, [InAttribute()] [OutAttribute()] ref short LedMode, [InAttribute()] [OutAttribute()] ref short LedTime, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind in, Srv in/out, Pwr optional.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300D7)]
        void ReadDisplay([InAttribute()] short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Button in; Ind and Srv in/out; Pwr optional.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300DF)]
        void ResetButtonDSP([InAttribute()] short Button, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Command in; Value is an optional in/out BSTR; the BSTR result is separate from Value.
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300F0)]
        string SysCnfAux([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Command, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Same signature as SysCnfAux with a different DispId.
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300F1)]
        string SysCnfPlc([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Command, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Takes one BSTR and returns nothing; a failing HRESULT is the only failure signal the
        /// caller gets.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300F2)]
        void ProcessName([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Name);
        
        /// <summary>
        /// Unlike most members, the first argument WordOut is itself in/out, so the string the
        /// caller passes may be replaced. Ind and Srv follow and Pwr is optional.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300FA)]
        void SetAllOutput([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string WordOut, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Code is an int in; Ind and Srv are in/out; Value and Pwr are optional in/out BSTRs.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300FB)]
        void SubCode([InAttribute()] int Code, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Value is a short in; Ind, Srv in/out; Pwr optional.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300FC)]
        void ReadLogCassaforte([InAttribute()] short Value, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// CodeImp goes in; CardNum is an in/out int, level and Timeframes in/out shorts, three
        /// BSTRs in/out, and Data1 and Data2 optional in/out ints. A BSTR result is returned as
        /// well, so data comes back through both paths.
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030112)]
        string WriteCard([InAttribute()] int CodeImp, [InAttribute()] [OutAttribute()] ref int CardNum, [InAttribute()] [OutAttribute()] ref short level, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string FlagControl, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string DateScad, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string HourScad, [InAttribute()] [OutAttribute()] ref short Timeframes, [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref int Data1, [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref int Data2);
        
        /// <summary>
        /// CodeA in, then LivA, Ind and Srv in/out; Pwr, CodeB and LivB are optional, so callers
        /// can send only the first code and level.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003011B)]
        void WriteValidCode([InAttribute()] int CodeA, [InAttribute()] [OutAttribute()] ref short LivA, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr, [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref int CodeB, [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref short LivB);
        
        /// <summary>
        /// Address goes in; value1, value2, Ind and Srv are required in/out, and Code plus value3
        /// to Value8 are optional in/out BSTRs. A caller reading one of the later values must pass
        /// a variable for it, because an omitted argument's result is discarded.
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030126)]
        string MDT([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Address, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string value1, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string value2, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Code, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string value3, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value4, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value5, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value6, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value7, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value8);
        
        /// <summary>
        /// Value is an int in; Ind and Srv in/out; Pwr optional.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003012F)]
        void SetOutPrx([InAttribute()] int Value, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same argument list and bool result as WR and WL, with its own DispId.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003013E)]
        bool WY([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Address, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// One BSTR in and a single byte out, so the result is always in 0 to 255.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030147)]
        byte ByteDecode([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string CodeByte);
        
        /// <summary>
        /// Value is a BSTR in; Ind and Srv in/out; Pwr optional.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030150)]
        void CommandScene([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Value, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind in and Srv in/out; no return value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030151)]
        void ReadDimmer([InAttribute()] short Ind, [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Register is in; Value, Ind and Srv are in/out shorts and Pwr optional.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030152)]
        void WriteDimmer([InAttribute()] short Register, [InAttribute()] [OutAttribute()] ref short Value, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// No arguments and no result; a failing HRESULT is raised as an exception.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003015B)]
        void StartServer();
        
        /// <summary>
        /// Same empty signature as StartServer, distinct DispId.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003015C)]
        void StartWorkstation();
        
        /// <summary>
        /// myName goes in; ISActive is an in/out VARIANT_BOOL, and the int result is returned
        /// separately from it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003015D)]
        int SerchApp([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string myName, [InAttribute()] [OutAttribute()] ref bool ISActive);
        
        /// <summary>
        /// lForm is marshaled as an IDispatch pointer, so the object passed must expose IDispatch
        /// to COM; it is in/out, so the caller's reference may be replaced.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030177)]
        void LockMouse([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.IDispatch)] ref object lForm);
        
        /// <summary>
        /// No arguments and no result, like StartServer.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030178)]
        void UnlockMouse();
        
        /// <summary>
        /// Flag is a short in; Srv is in/out; Value is an optional in/out BSTR; a bool is returned.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030189)]
        bool Ext_Process_Flag([InAttribute()] short Flag, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Value is a BSTR in; Ind and Srv in/out; Pwr optional.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030192)]
        void WriteEnabledCnfDSP([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Value, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Code is a BSTR in here, not an int; Ind and Srv in/out; Pwr optional.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030193)]
        void WriteDSPSetting([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Code, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Cmd goes in; Id and Srv are in/out shorts and Value an optional in/out BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003019C)]
        void MultimediaPlayer([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Cmd, [InAttribute()] [OutAttribute()] ref short Id, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// key is a short in; name1, name2, nameValue and Value are required in/out BSTRs, and a
        /// BSTR result is returned besides.
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003019E)]
        string IntSyswin([InAttribute()] short key, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string name1, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string name2, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string nameValue, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Ind in, Srv in/out, BSTR result.
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301A8)]
        string CounterIn1([InAttribute()] short Ind, [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Same signature as CounterIn1 with the next DispId.
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301A9)]
        string CounterIn2([InAttribute()] short Ind, [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Same signature again; the three CounterIn members differ only by DispId and vtable slot.
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301AA)]
        string CounterIn3([InAttribute()] short Ind, [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Same inputs as the CounterIn members but returns nothing.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301AB)]
        void ReadCounter([InAttribute()] short Ind, [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// No arguments and a BSTR result.
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301AC)]
        string ObjVersion();
        
        /// <summary>
        /// NumReg, Ind and Srv are in/out shorts. Value carries a default of an empty string, so a
        /// caller that omits it passes "" rather than null; Code is optional with no default value
        /// given.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301BB)]
        int DTHP([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Address, [InAttribute()] [OutAttribute()] ref short NumReg, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Returns a Flag with no MarshalAs on the return, so the runtime uses that type's default
        /// COM marshaling; Address is a short in and Ind and Srv are in/out.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301BC)]
        Flag HP_ReadIO([InAttribute()] short Address, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Registry goes in; Root, key, Section and nameValue are required in/out BSTRs. Value is
        /// optional with a default of "*", so leaving it off sends that one-character string.
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301C6)]
        string XML([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Registry, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Root, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string key, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Section, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string nameValue, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("*")] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Buffer is an int in; Ind and Srv are in/out; the result is a float.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301D9)]
        float BufferCount([InAttribute()] int Buffer, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// A plain C# default: calling with no argument passes 10 for Pause.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301DB)]
        void CallFilter([InAttribute()] int Pause = 10);
        
        /// <summary>
        /// Index is a short in; Ind and Srv in/out; Pwr optional.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301E6)]
        void ReadDaikinMode([InAttribute()] short Index, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Command is an int in; Value is an in/out BSTR, and Ind and Srv in/out shorts.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301F1)]
        void HP_ReadConfiguration([InAttribute()] int Command, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Adds a required in/out Pwr to the read counterpart's arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301F2)]
        void HP_WriteConfiguration([InAttribute()] int Command, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// DayWeek goes in; Master and Node, and then Ind and Srv, are in/out shorts.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301F3)]
        void HP_ReadChrono([InAttribute()] short DayWeek, [InAttribute()] [OutAttribute()] ref short Master, [InAttribute()] [OutAttribute()] ref short Node, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Master goes in and fourteen in/out shorts follow, with Hour1 to Hour8 in order, then
        /// DayWeek, Ind and Srv, and Pwr last; as in DSPWriteMsg, same-type arguments in the wrong
        /// position compile without error.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301F4)]
        void HP_WriteChrono([InAttribute()] short Master, [InAttribute()] [OutAttribute()] ref short Node, [InAttribute()] [OutAttribute()] ref short Group, [InAttribute()] [OutAttribute()] ref short Hour1, [InAttribute()] [OutAttribute()] ref short Hour2, [InAttribute()] [OutAttribute()] ref short Hour3, [InAttribute()] [OutAttribute()] ref short Hour4, [InAttribute()] [OutAttribute()] ref short Hour5, [InAttribute()] [OutAttribute()] ref short Hour6, [InAttribute()] [OutAttribute()] ref short Hour7, [InAttribute()] [OutAttribute()] ref short Hour8, [InAttribute()] [OutAttribute()] ref short DayWeek, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Num_Inp in; MasterIO and SlaveIO in/out shorts; IS_Slave an in/out VARIANT_BOOL; Ind,
        /// Srv and Pwr in/out, none optional.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301F5)]
        void ResetOneInputIO([InAttribute()] short Num_Inp, [InAttribute()] [OutAttribute()] ref short MasterIO, [InAttribute()] [OutAttribute()] ref short SlaveIO, [InAttribute()] [OutAttribute()] ref bool IS_Slave, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Mode is a byte, so it only takes 0 to 255. Channel, Value, Delay1, Delay2, Ind and Srv
        /// are in/out shorts; Attended is an optional VARIANT_BOOL, and Pwr defaults to an empty
        /// string when omitted.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030200)]
        void DMX_SetValue([InAttribute()] byte Mode, [InAttribute()] [OutAttribute()] ref short Channel, [InAttribute()] [OutAttribute()] ref short Value, [InAttribute()] [OutAttribute()] ref short Delay1, [InAttribute()] [OutAttribute()] ref short Delay2, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref bool Attended, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Mode byte in; Channel, Ind and Srv in/out.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030201)]
        void DMX_ReadValue([InAttribute()] byte Mode, [InAttribute()] [OutAttribute()] ref short Channel, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Same signature as DMX_ReadValue, distinct DispId.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030202)]
        void DMX_ReadDefaultValue([InAttribute()] byte Mode, [InAttribute()] [OutAttribute()] ref short Channel, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Value is an in/out byte, so a value above 255 cannot be passed; Pwr defaults to "".
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030203)]
        void DMX_WriteDefaultValue([InAttribute()] byte Mode, [InAttribute()] [OutAttribute()] ref short Channel, [InAttribute()] [OutAttribute()] ref byte Value, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind in, Srv in/out, Pwr defaults to "".
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030204)]
        void DMX_Reset([InAttribute()] short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// XC_Code is an int in; Data is an in/out BSTR; Ind is an int here rather than a short;
        /// Srv in/out; Pwr defaults to "".
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003020F)]
        void WriteValue([InAttribute()] int XC_Code, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Data, [InAttribute()] [OutAttribute()] ref int Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same signature as WriteValue, including the int Ind and the empty-string Pwr default.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030210)]
        void ReadValue([InAttribute()] int XC_Code, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Data, [InAttribute()] [OutAttribute()] ref int Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// One int in and a Flag back, marshaled with that type's default rules as in HP_ReadIO.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030211)]
        Flag WordDecode([InAttribute()] int WordValue);
        
        /// <summary>
        /// NPhone in; Activity, VAddress and Svr in/out. Master is optional with a default of 5, so
        /// omitting it sends 5, not 0; Pwr is optional without a default value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003021C)]
        void Enabled_Phone([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string NPhone, [InAttribute()] [OutAttribute()] ref short Activity, [InAttribute()] [OutAttribute()] ref int VAddress, [InAttribute()] [OutAttribute()] ref short Svr, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(5)))] ref short Master, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is an int in; Srv in/out; Pwr defaults to ""; MasterHP is an optional VARIANT_BOOL.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003021D)]
        void DeleteGsmLog([InAttribute()] int Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr, [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref bool MasterHP);
        
        /// <summary>
        /// Same as DeleteGsmLog plus NumLog, an optional in/out int defaulting to 65535 when
        /// omitted.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003021E)]
        void ReadGsmLog([InAttribute()] int Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr, [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref bool MasterHP, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(65535)] ref int NumLog);
        
        /// <summary>
        /// NPhone in; Ind an in/out int; Srv in/out; MasterHP an optional short defaulting to 0.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003021F)]
        void CheckPhone([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string NPhone, [InAttribute()] [OutAttribute()] ref int Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// Ind is an int in here, not in/out as in CheckPhone; MasterHP defaults to 0.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030220)]
        void ReadPhone([InAttribute()] int Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// Same signature as ReadPhone with its own DispId.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030221)]
        void DeleteAllPhone([InAttribute()] int Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// NameFile in; MyMonth is an optional in/out byte, MyYear and RootData optional in/out
        /// BSTRs, so callers can pass just the file name.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030222)]
        void Log_Show([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string NameFile, [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref byte MyMonth, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string MyYear, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string RootData);
        
        /// <summary>
        /// Like Send_SMS but with an extra in/out Ind between Msg and Srv, so argument positions
        /// differ between the two.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003022A)]
        void Send_SMS_HP([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string PhoneNumber, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Msg, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// One int in and one int out; no ref arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030235)]
        int WordToInteger([InAttribute()] int Valore);
        
        /// <summary>
        /// Same types as WordToInteger in the opposite name order; both carry an int both ways.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030236)]
        int IntegertoWord([InAttribute()] int Value);
        
        /// <summary>
        /// Adds an in/out TimeFrame short between Activity and VAddress compared with
        /// Enabled_Phone; Master still defaults to 5 and Pwr is optional.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030241)]
        void Enabled_PhonePass([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string NPhone, [InAttribute()] [OutAttribute()] ref short Activity, [InAttribute()] [OutAttribute()] ref short TimeFrame, [InAttribute()] [OutAttribute()] ref int VAddress, [InAttribute()] [OutAttribute()] ref short Svr, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(5)))] ref short Master, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// NBand is a short in; Ind is an in/out int; Svr in/out; Pwr defaults to "".
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003024C)]
        void Read_Band([InAttribute()] short NBand, [InAttribute()] [OutAttribute()] ref int Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same types in the same order as Set_Fasce: a short in, two in/out BSTRs, two in/out
        /// shorts and an optional Pwr.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003024D)]
        void Set_Band([InAttribute()] short NBand, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string StartHour, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string StopHour, [InAttribute()] [OutAttribute()] ref short Address, [InAttribute()] [OutAttribute()] ref short Svr, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master in; Line, Ballast, Value, Ind and Srv are in/out shorts; Pwr defaults to "".
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030258)]
        void DALI_OnOff_Ballast([InAttribute()] short Master, [InAttribute()] [OutAttribute()] ref short Line, [InAttribute()] [OutAttribute()] ref short Ballast, [InAttribute()] [OutAttribute()] ref short Value, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same layout as DALI_OnOff_Ballast with Group in place of Ballast.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030259)]
        void DALI_OnOff_Group([InAttribute()] short Master, [InAttribute()] [OutAttribute()] ref short Line, [InAttribute()] [OutAttribute()] ref short Group, [InAttribute()] [OutAttribute()] ref short Value, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// level and Fade are in/out bytes, so each is limited to 0 to 255; Pwr defaults to "".
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003025A)]
        void DALI_Dimmer_Ballast([InAttribute()] short Master, [InAttribute()] [OutAttribute()] ref short Line, [InAttribute()] [OutAttribute()] ref short Ballast, [InAttribute()] [OutAttribute()] ref byte level, [InAttribute()] [OutAttribute()] ref byte Fade, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same layout as DALI_Dimmer_Ballast with Group in place of Ballast.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003025B)]
        void DALI_Dimmer_Group([InAttribute()] short Master, [InAttribute()] [OutAttribute()] ref short Line, [InAttribute()] [OutAttribute()] ref short Group, [InAttribute()] [OutAttribute()] ref byte level, [InAttribute()] [OutAttribute()] ref byte Fade, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// SceneL1 and SceneL2 are System.Array passed by ref, which the runtime marshals as
        /// SAFEARRAYs; the COM object may hand back new arrays, so the caller's references can
        /// change after the call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003025C)]
        void DALI_Go_To_Scene([InAttribute()] short Master, [InAttribute()] [OutAttribute()] ref System.Array SceneL1, [InAttribute()] [OutAttribute()] ref System.Array SceneL2, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind in and Srv in/out, with no result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003025D)]
        void HP_ReadStatusDALI([InAttribute()] short Ind, [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Every argument is in/out, including Master, PacWrite and Cmd, so all five of the
        /// caller's variables may change; a BSTR is also returned.
        /// </summary>
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030270)]
        string FillPacket([InAttribute()] [OutAttribute()] ref short Master, [InAttribute()] [OutAttribute()] ref short Node, [InAttribute()] [OutAttribute()] ref bool PacWrite, [InAttribute()] [OutAttribute()] ref int Cmd, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string subCmd);
        
        /// <summary>
        /// Master in; Zone, Ind and Srv in/out shorts; Value an in/out int; Pwr defaults to "".
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003027B)]
        void Set_Digital_AV([InAttribute()] short Master, [InAttribute()] [OutAttribute()] ref short Zone, [InAttribute()] [OutAttribute()] ref int Value, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master in; Zone, Ind and Srv in/out, no Value and no Pwr.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003027C)]
        void Read_Digital_AV([InAttribute()] short Master, [InAttribute()] [OutAttribute()] ref short Zone, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Adds an in/out Command short before Value compared with Set_Digital_AV.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003027D)]
        void Set_Analog_AV([InAttribute()] short Master, [InAttribute()] [OutAttribute()] ref short Zone, [InAttribute()] [OutAttribute()] ref short Command, [InAttribute()] [OutAttribute()] ref int Value, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master in; Zone, Command, Ind and Srv in/out.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003027E)]
        void Read_Analog_AV([InAttribute()] short Master, [InAttribute()] [OutAttribute()] ref short Zone, [InAttribute()] [OutAttribute()] ref short Command, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Master in; Scenery, Ind and Srv in/out; Pwr defaults to "".
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003027F)]
        void Set_Scenery_AV([InAttribute()] short Master, [InAttribute()] [OutAttribute()] ref short Scenery, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// IR_Command is a by-ref System.Array marshaled as a SAFEARRAY and may be replaced on
        /// return.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030280)]
        void IR_Command_AV([InAttribute()] short Master, [InAttribute()] [OutAttribute()] ref System.Array IR_Command, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master in; Ind and Srv in/out; Pwr defaults to "".
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003028B)]
        void Reset_AV([InAttribute()] short Master, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// CPU_Address in; Master, Node and Srv in/out; the int result comes back separately.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003029B)]
        int VirtualCpu_Address([InAttribute()] short CPU_Address, [InAttribute()] [OutAttribute()] ref short Master, [InAttribute()] [OutAttribute()] ref short Node, [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Value is in only, optional, and defaults to an empty string; Code is an optional in/out
        /// BSTR; a bool is returned.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003029E)]
        bool StandbySvr([InAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [MarshalAsAttribute(UnmanagedType.BStr)] string Value, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Ind in and Srv in/out, with no result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600302A9)]
        void Status([InAttribute()] short Ind, [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Register is an int in; Bit is an in/out byte, Value an in/out VARIANT_BOOL, Ind and Srv
        /// in/out shorts, Code optional; an int is returned.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600302B9)]
        int WriteBit([InAttribute()] int Register, [InAttribute()] [OutAttribute()] ref byte Bit, [InAttribute()] [OutAttribute()] ref bool Value, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Cmd is a short here although FillPacket takes an int Cmd, so a value above 32767 cannot
        /// be carried. Pwr has a fixed non-empty default string that the compiler inserts whenever
        /// a caller omits it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600302C7)]
        void SendFillPacked([InAttribute()] short Master, [InAttribute()] [OutAttribute()] ref short Node, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] ref short Cmd, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string subCmd, [InAttribute()] [OutAttribute()] ref bool SendWrite, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("PASSWORD_PLACEHOLDER")] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master in; Node, Ind and Srv in/out; Pwr defaults to "".
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600302D2)]
        void SendEnabled([InAttribute()] short Master, [InAttribute()] [OutAttribute()] ref short Node, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Address goes in; Subject and Msg are in/out BSTRs and Srv an in/out short; Attachment
        /// defaults to "" and Pwr is optional without a default.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600302E4)]
        void Service_Email([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Address, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Subject, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Msg, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Attachment, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master in; NBand, Ind and Srv in/out; Pwr defaults to "".
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600302EF)]
        void Read_BandPhonePass([InAttribute()] short Master, [InAttribute()] [OutAttribute()] ref short NBand, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master in; NBand in/out; StartHour, StartMinute, StopHour and StopMinute are separate
        /// in/out BSTRs in that order; Ind and Srv in/out; Pwr defaults to "".
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600302F0)]
        void Set_BandPhonePass([InAttribute()] short Master, [InAttribute()] [OutAttribute()] ref short NBand, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string StartHour, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string StartMinute, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string StopHour, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string StopMinute, [InAttribute()] [OutAttribute()] ref short Ind, [InAttribute()] [OutAttribute()] ref short Srv, [InAttribute()] [OutAttribute()] [OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
    }
}
