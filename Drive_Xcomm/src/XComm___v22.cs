/*
 * Declares how .NET code calls methods on an external COM object. The runtime builds each call
 * stub, converts strings to BSTR and booleans to VARIANT_BOOL, and turns a failing HRESULT into a
 * thrown exception. No state is held here; whatever a method reads or changes lives in the COM
 * object behind the reference. Most methods take one input by value and then ref parameters
 * marshaled in both directions, so the object sees the caller's values and may write new ones
 * back. Member order matters, because early-bound calls reach each member by its position in the
 * vtable.
 */
namespace Drive_Xcomm {

    /// <summary>
    /// ComImport marks this as a COM-defined interface. Casting a runtime callable wrapper to it
    /// makes the runtime call QueryInterface with the Guid below, and the cast fails with
    /// InvalidCastException if the object does not answer to that Guid. There is no InterfaceType
    /// attribute, so the runtime treats the interface as dual. Early-bound calls use vtable slots
    /// in declaration order, and late-bound callers use the DispIds. Inserting, removing or
    /// reordering members therefore shifts every later slot. FHidden is only a type-library flag
    /// and changes no call behavior.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("105EDA3B-DE34-46DB-937B-85D3D106CF5E")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public interface XComm___v22 {
    
        /// <summary>
        /// The getter and the setter carry the same DispId. IDispatch tells a property read from a
        /// write by its invoke flags, not by number. In the vtable the property still takes two
        /// slots. The value crosses as VARIANT_BOOL, so the COM object sees true as -1 and false as
        /// 0, and the runtime maps any nonzero value back to true.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        bool DisabledServer {
            // Each read is a call into the COM object; the wrapper keeps no copy of the value. Two
            // reads in a row can therefore differ if the object changes the flag in between.
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // In marks the value as flowing from caller to object only. The assignment is a call
            // into the COM object, and a failing HRESULT from it is thrown at the assignment
            // itself rather than being ignored.
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// NCard goes in by value as a 32-bit int. Activity, VAddress and Svr are ref [In, Out], so
        /// the object receives their current values and may overwrite them before the call returns.
        /// Pwr and Delay are optional and carry no default value. When a C# caller omits them, the
        /// compiler passes default(T): null for Pwr, which marshals as a null BSTR, and zero for
        /// Delay.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809350)]
        void Enabled_Card(
                [System.Runtime.InteropServices.InAttribute()] 
                int NCard, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Activity, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref int VAddress, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Svr, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                ref System.Int16 Delay);
        
        /// <summary>
        /// VAddress is passed by value as a 32-bit int, so changes the object makes to it never
        /// come back. Svr and the optional Pwr are the only channels that can carry data out,
        /// because the method returns nothing. If Pwr is omitted, C# supplies null, which reaches
        /// the object as a null BSTR rather than an empty one.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809351)]
        void ReadCard(
                [System.Runtime.InteropServices.InAttribute()] 
                int VAddress, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Svr, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Takes no arguments and returns a bool converted from VARIANT_BOOL. A failing HRESULT is
        /// thrown as an exception instead of coming back as false, so a caller must both test the
        /// result and handle exceptions to cover every outcome.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809352)]
        bool ConnectSRV();
        
        /// <summary>
        /// Has the same shape as ConnectSRV: no parameters and a VARIANT_BOOL result read as a
        /// managed bool. Its DispId is the next one after ConnectSRV's, but early-bound calls
        /// locate it by its vtable position, which comes from where it is declared here.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809353)]
        bool ConnectWS();
        
        /// <summary>
        /// PhoneNumber is an in-only BSTR, so any change the object makes to it is lost. Msg, Srv
        /// and Pwr are ref and none of them is optional, so a caller must supply all four
        /// arguments. With the ComImport relaxation of C# a caller may leave out the ref keyword;
        /// the compiler then passes a temporary and discards whatever the object writes back.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809359)]
        void Send_SMS(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string PhoneNumber, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Has the same four-parameter shape as Send_SMS. Address is in-only; Msg, Srv and Pwr are
        /// in/out, and Pwr is required here. Because Msg is ref, the object may replace the message
        /// text, and the caller's variable then holds the new string after the call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809360)]
        void Send_E_Mail(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Uses the same signature shape as Send_SMS and Send_E_Mail. The three DispIds run one
        /// after another, yet early-bound calls depend only on the order of declaration. Moving
        /// this method above the other two would send those calls to the wrong vtable slot.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809361)]
        void Send_Fax(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FaxNumber, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// UnmanagedType.Struct marshals the return value as a VARIANT. The runtime unwraps it into
        /// a matching managed object: a VT_BSTR becomes a string, a VT_I2 a boxed short, and
        /// VT_EMPTY null. Test the runtime type before casting. Voice is optional; when a C# caller
        /// omits it, zero is passed and the object may overwrite the temporary.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809367)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object LocalVoice(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                string Msg, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                ref System.Int16 Voice);
        
        /// <summary>
        /// Matches LocalVoice: Msg goes in as BSTR, Voice is an optional in/out short, and the
        /// result arrives as a VARIANT unwrapped to object. Callers cannot know the boxed type in
        /// advance, so they should check for null and use pattern matching rather than a direct
        /// cast.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809368)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object VoiceOnTheNet(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                string Msg, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                ref System.Int16 Voice);
        
        /// <summary>
        /// IP goes in by value as a BSTR. Port is a 32-bit int passed by reference, so the object
        /// may change the caller's port variable. Msg is a ref BSTR that may also come back
        /// altered. Srv is optional and defaults to zero when omitted. The result is a VARIANT
        /// unwrapped to object, as in LocalVoice.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809375)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object WriteSocket(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                string IP, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref int Port, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Msg, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Pass is marshaled in as a BSTR, and the returned BSTR is converted to a managed string
        /// and freed by the runtime. A null BSTR returned by the object arrives as null rather than
        /// as an empty string, so callers should test for both.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809382)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string SendPassword([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Pass);
        
        /// <summary>
        /// VAddress is a 16-bit short here, while ReadCard and ReadLogCard take a 32-bit int. An
        /// int address therefore needs an explicit cast, and in an unchecked context values above
        /// 32767 wrap: 40000 becomes 40000 - 65536 = -25536. Only Srv comes back.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809389)]
        void ReadNumTransAux(
                [System.Runtime.InteropServices.InAttribute()] 
                short VAddress, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Srv is a 32-bit int here rather than the Int16 used by most members. A ref argument must
        /// match exactly, so passing a short variable does not compile, and a caller needs a
        /// separate int variable for this call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809390)]
        void ReadLogCard(
                [System.Runtime.InteropServices.InAttribute()] 
                int VAddress, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref int Srv);
        
        /// <summary>
        /// Both VAddress and Srv are 32-bit ints, matching ReadLogCard rather than ReadNumTransAux.
        /// Pwr is a required ref BSTR; there is no default, so a C# caller must pass a string
        /// variable.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809391)]
        void DeleteAllMemoryAux(
                [System.Runtime.InteropServices.InAttribute()] 
                int VAddress, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref int Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Returns a 16-bit short with no arguments; the value is produced by the COM object on
        /// each call. Widening to int needs no cast, but storing into a byte would need a narrowing
        /// conversion.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809399)]
        short MaxSrv();
        
        /// <summary>
        /// Same shape as MaxSrv: no arguments and a short result. Each call is a cross-apartment or
        /// cross-process round trip when the object lives elsewhere. A loop that needs the value
        /// repeatedly can read it once into a local if it can assume the value does not change
        /// meanwhile.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809400)]
        short MaxPlc();
        
        /// <summary>
        /// Ind goes in by value as a short. Srv is ref and may be rewritten by the object. The
        /// 32-bit int result is returned through the COM retval slot; errors arrive as exceptions,
        /// not as a special return value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809401)]
        int PlcType(
                [System.Runtime.InteropServices.InAttribute()] 
                short Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Address is an in-only BSTR; Ind and Srv are required ref shorts. ShortDt is an optional
        /// VARIANT_BOOL defaulting to false when omitted. Value and Code are optional ref BSTRs
        /// defaulting to null. The int result uses the COM retval slot. LDT declares exactly the
        /// same parameter list.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809402)]
        int DT(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                ref bool ShortDt, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Code);
        
        /// <summary>
        /// Address is a 16-bit short by value. Srv is a required ref short, and Value and Code are
        /// optional ref BSTRs that become null when omitted. The BSTR result is converted to a
        /// string and freed by the runtime.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809403)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string WK0(
                [System.Runtime.InteropServices.InAttribute()] 
                short Address, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Code);
        
        /// <summary>
        /// Address goes in as a BSTR, with Ind and Srv as required ref shorts. The result crosses
        /// as VARIANT_BOOL. A thrown COMException signals a failed call and is distinct from a
        /// false result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809406)]
        bool PLC_IN(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Same parameter list and bool result as PLC_IN, with its own DispId and the next vtable
        /// slot. Keep the two declarations in this order, or early-bound calls to each will land on
        /// the other.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809407)]
        bool PLC_OUT(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Address is an in-only BSTR; Ind and Srv are required ref shorts; Value and Code are
        /// optional ref BSTRs that default to null. The bool result is marshaled as VARIANT_BOOL.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809410)]
        bool WR(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Code);
        
        /// <summary>
        /// Same parameters as WR, but the result is a 32-bit int instead of a bool. Value and Code
        /// may be omitted; the object then receives null BSTRs.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809411)]
        int SV(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Code);
        
        /// <summary>
        /// Takes only Address as an in-only BSTR plus the required ref shorts Ind and Srv. There
        /// are no optional parameters, so every argument must be given. The result is a 32-bit int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809412)]
        int EV(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Unlike WK0 there is no Srv parameter: Address is a short by value, and Value and Code
        /// are optional ref BSTRs. A call with only Address is therefore valid C#. The result is a
        /// BSTR converted to string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809413)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string WK1(
                [System.Runtime.InteropServices.InAttribute()] 
                short Address, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Code);
        
        /// <summary>
        /// Address is a BSTR by value; Ind and Srv are required ref shorts. The bool result crosses
        /// as VARIANT_BOOL. There are no optional parameters.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809414)]
        bool MX(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Extends the MX parameter list with optional ref BSTRs Value and Code, both null when
        /// omitted. The result is a VARIANT_BOOL read as bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809415)]
        bool MY(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Code);
        
        /// <summary>
        /// Address is a 16-bit short here, not a BSTR as in MX, so a textual address cannot be
        /// passed. Ind and Srv are required ref shorts. The result is a bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809416)]
        bool IH(
                [System.Runtime.InteropServices.InAttribute()] 
                short Address, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Address is a short by value; Ind and Srv are required ref shorts; Value and Code are
        /// optional ref BSTRs that become null when omitted. The bool result crosses as
        /// VARIANT_BOOL.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809417)]
        bool OH(
                [System.Runtime.InteropServices.InAttribute()] 
                short Address, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Code);
        
        /// <summary>
        /// Address is an in-only BSTR; Ind and Srv are required ref shorts; Value and Code are
        /// optional ref BSTRs. The signature matches WR and WY exactly, and all three return bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809420)]
        bool WL(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Code);
        
        /// <summary>
        /// Declares the same parameter list as DT: ShortDt is an optional VARIANT_BOOL, and Value
        /// and Code are optional BSTRs. The result is a 32-bit int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809421)]
        int LDT(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                ref bool ShortDt, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Code);
        
        /// <summary>
        /// The first parameter is named Ind and is a short by value, so here it is an input rather
        /// than an in/out value. Srv is a required ref short; Value and Code are optional ref
        /// BSTRs. The result is a bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809422)]
        bool K0(
                [System.Runtime.InteropServices.InAttribute()] 
                short Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Code);
        
        /// <summary>
        /// Like K0 but without Srv: Ind is a short by value, and Value and Code are optional ref
        /// BSTRs. A call can pass Ind alone, and the object then receives null BSTRs.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809423)]
        bool K1(
                [System.Runtime.InteropServices.InAttribute()] 
                short Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Code);
        
        /// <summary>
        /// Point goes in as a BSTR. Value and Code are optional ref BSTRs that default to null and
        /// may be replaced by the object. The return value is a BSTR converted to a managed string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809439)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string DataPoint(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                string Point, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Code);
        
        /// <summary>
        /// Msg is an in-only BSTR, so changes the object makes to it are not seen. The single BSTR
        /// result is the only data returned.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809455)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string Send_Log([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg);
        
        /// <summary>
        /// Returns a 16-bit short with no arguments, in the same way as MaxSrv and MaxPlc.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809463)]
        short MaxEny();
        
        /// <summary>
        /// Ind is a short by value and Srv a required ref short. The BSTR result is converted to a
        /// string; a null BSTR arrives as null.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809472)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string EnergyData(
                [System.Runtime.InteropServices.InAttribute()] 
                short Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Value here is an in-only BSTR, unlike the many ref Value parameters elsewhere, so the
        /// object cannot hand it back changed. Ind and Srv are required ref shorts; Code is an
        /// optional ref BSTR. The result is a BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809473)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string AuxEnergy(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                string Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Code);
        
        /// <summary>
        /// Maps one short to another short. Address goes in by value and Srv is a required ref
        /// short. VirtualAddress goes the other way in width, taking a short and returning an int,
        /// so results of the two cannot be swapped without conversion.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809474)]
        short CPU_Address(
                [System.Runtime.InteropServices.InAttribute()] 
                short Address, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Num_card is an in-only BSTR. level, Data and Ora are required ref BSTRs, so all three
        /// need string variables, and their contents may be replaced. XData1 and XData2 are
        /// optional and become null when omitted. The result is a 16-bit short.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809482)]
        short Local_card(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Num_card, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string level, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Data, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Ora, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string XData1, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string XData2);
        
        /// <summary>
        /// Num_Fascia is a short by value. Inizio and Fine are required ref BSTRs; Address and Svr
        /// are required ref shorts. Pwr is optional with no default, so omitting it passes null.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809483)]
        void Set_Fasce(
                [System.Runtime.InteropServices.InAttribute()] 
                short Num_Fascia, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Inizio, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Fine, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Address, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Svr, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Code is a 32-bit int by value and Srv a required ref short. Data is an optional ref
        /// BSTR; when omitted, a null BSTR is sent and any value written back is discarded with the
        /// temporary.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809491)]
        void Busy(
                [System.Runtime.InteropServices.InAttribute()] 
                int Code, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Data);
        
        /// <summary>
        /// NameFile goes in as an in-only BSTR. Srv is optional here, unlike in most members, so
        /// the call may pass the file name alone; C# then supplies zero in a temporary.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809492)]
        void FrameCapture(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string NameFile, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// TimeRecorder is a short by value. NameFile is a required ref BSTR, so the object may
        /// change the file name the caller sees afterward. Srv is optional and defaults to zero.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809493)]
        void VideoCapture(
                [System.Runtime.InteropServices.InAttribute()] 
                short TimeRecorder, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string NameFile, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Value is a short by value, limiting it to -32768..32767. Srv is optional and defaults to
        /// zero when omitted. Nothing in this interface ties the call's order to SetLowerLimit; any
        /// order the object requires is enforced on its side.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809494)]
        void SetUpperLimit(
                [System.Runtime.InteropServices.InAttribute()] 
                short Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Mirrors SetUpperLimit: a short Value by value and an optional ref short Srv. Its DispId
        /// and vtable slot follow SetUpperLimit's directly.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809495)]
        void SetLowerLimit(
                [System.Runtime.InteropServices.InAttribute()] 
                short Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Destination is a 32-bit int by value. NameFile is a required ref BSTR that may be
        /// rewritten. Srv is an optional ref short defaulting to zero.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809496)]
        void MyVideo(
                [System.Runtime.InteropServices.InAttribute()] 
                int Destination, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string NameFile, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Takes a 16-bit CPU_Address and returns a 32-bit int, so the result can exceed the range
        /// of the input type. Srv is a required ref short.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809502)]
        int VirtualAddress(
                [System.Runtime.InteropServices.InAttribute()] 
                short CPU_Address, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Process is a 32-bit int by value; Srv is a required ref short. The float result is a
        /// 4-byte single. Comparing it for exact equality is unreliable, so use a tolerance.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809507)]
        float TaskTime(
                [System.Runtime.InteropServices.InAttribute()] 
                int Process, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Command is an in-only BSTR, and the result is a BSTR returned through the retval slot.
        /// SysCnfAux and SysCnfPlc add an optional ref Value to the same pattern.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809508)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string SysCnf([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Command);
        
        /// <summary>
        /// Address is a short by value; Ind and Srv are required ref shorts. The result is a BSTR
        /// converted to a string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809521)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string MSV(
                [System.Runtime.InteropServices.InAttribute()] 
                short Address, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Extends MSV's parameters with optional ref BSTRs Value and Code, which default to null
        /// when omitted. The result is a BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809522)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string MEV(
                [System.Runtime.InteropServices.InAttribute()] 
                short Address, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Code);
        
        /// <summary>
        /// Ind is an in-only short here. Srv and Pwr are required refs, so a C# caller must supply
        /// a string variable for Pwr even when there is nothing to send.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809530)]
        void ResetInput(
                [System.Runtime.InteropServices.InAttribute()] 
                short Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// ValueLed goes in by value, while ValueBuzzer, Ind and Srv are ref shorts that the object
        /// may change. Pwr is a required ref BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809538)]
        void SetLedPRX(
                [System.Runtime.InteropServices.InAttribute()] 
                short ValueLed, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 ValueBuzzer, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Num_Inp is a short by value. Ind, Srv and Pwr are all required refs, so the call has
        /// four arguments and no optional tail.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809546)]
        void ResetOneInput(
                [System.Runtime.InteropServices.InAttribute()] 
                short Num_Inp, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Value is an in-only BSTR. TimeOFF, Ind and Srv are required ref shorts. Pwr is optional
        /// with no default; omitting it sends null.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809554)]
        void WriteDSPBuzzer(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 TimeOFF, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Same signature shape as WriteDSPBuzzer: BSTR Value, then TimeOFF, Ind and Srv by
        /// reference, and an optional Pwr. The two occupy adjacent vtable slots in this order.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809555)]
        void WriteDSPBackLight(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 TimeOFF, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Msg is an in-only BSTR, followed by eight required ref shorts: Num_Line, LineMode,
        /// BuzzMode, BuzzTime, LedMode, LedTime, Ind and Srv. Pwr is optional. Every short needs
        /// its own variable, because the object may write to any of them.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809556)]
        void DSPWriteMsg(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Num_Line, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 LineMode, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 BuzzMode, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 BuzzTime, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 LedMode, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 LedTime, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// MsgL1 is by value, but MsgL2 and MsgL3 are ref BSTRs, so the three lines are not
        /// marshaled alike: only the second and third can come back changed. Seven ref shorts
        /// follow; Pwr is optional.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809557)]
        void DSPWrite3Msg(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string MsgL1, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string MsgL2, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string MsgL3, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 LineMode, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 BuzzMode, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 BuzzTime, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 LedMode, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 LedTime, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Follows DSPWrite3Msg with a fourth line: MsgL1 by value and MsgL2 to MsgL4 by reference.
        /// LineMode through Srv are ref shorts, and Pwr is optional.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809558)]
        void DSPWrite4Msg(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string MsgL1, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string MsgL2, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string MsgL3, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string MsgL4, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 LineMode, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 BuzzMode, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 BuzzTime, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 LedMode, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 LedTime, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Ind is a short by value and Srv a required ref short. Pwr is optional; when it is
        /// omitted the object gets a null BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809559)]
        void ReadDisplay(
                [System.Runtime.InteropServices.InAttribute()] 
                short Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Button is a short by value; Ind and Srv are required ref shorts. Pwr is optional with no
        /// default.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809567)]
        void ResetButtonDSP(
                [System.Runtime.InteropServices.InAttribute()] 
                short Button, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Command is an in-only BSTR. Value is an optional ref BSTR, so calling with Command alone
        /// is valid and sends null for Value. The result is a BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809584)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string SysCnfAux(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                string Command, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Value);
        
        /// <summary>
        /// Same shape as SysCnfAux: an in-only Command, an optional ref Value, and a BSTR result.
        /// Its DispId and slot follow SysCnfAux's directly.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809585)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string SysCnfPlc(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                string Command, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Value);
        
        /// <summary>
        /// Name is marshaled in as a BSTR, and nothing is returned. The only sign of failure is an
        /// exception from a failing HRESULT.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809586)]
        void ProcessName([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);
        
        /// <summary>
        /// Unlike most members, the first parameter, WordOut, is a ref BSTR, so it needs a string
        /// variable and may come back changed. Ind and Srv are required ref shorts; Pwr is
        /// optional.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809594)]
        void SetAllOutput(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string WordOut, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Code is a 32-bit int by value. Ind and Srv are required ref shorts. Value and Pwr are
        /// optional ref BSTRs; to pass Pwr while skipping Value, use a named argument.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809595)]
        void SubCode(
                [System.Runtime.InteropServices.InAttribute()] 
                int Code, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Value here is a short by value, not a BSTR. Ind and Srv are required ref shorts, and Pwr
        /// is optional with no default.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809596)]
        void ReadLogCassaforte(
                [System.Runtime.InteropServices.InAttribute()] 
                short Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// CodeImp is a 32-bit int by value. CardNum (int), level (short), FlagControl, DateScad
        /// and HourScad (BSTR) and Timeframes (short) are required refs, so seven variables must be
        /// supplied. Data1 and Data2 are optional ints defaulting to zero. The result is a BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809618)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string WriteCard(
                [System.Runtime.InteropServices.InAttribute()] 
                int CodeImp, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref int CardNum, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 level, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string FlagControl, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string DateScad, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string HourScad, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Timeframes, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                ref int Data1, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                ref int Data2);
        
        /// <summary>
        /// CodeA is an int by value. LivA, Ind and Srv are required ref shorts. Pwr, CodeB and LivB
        /// are optional. Because Pwr comes before CodeB, giving CodeB while leaving Pwr out needs
        /// named arguments, for example CodeB: x, LivB: y.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809627)]
        void WriteValidCode(
                [System.Runtime.InteropServices.InAttribute()] 
                int CodeA, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 LivA, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                ref int CodeB, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                ref System.Int16 LivB);
        
        /// <summary>
        /// Address, value1, value2, Ind and Srv are required; Code and value3 through Value8 are
        /// optional ref BSTRs defaulting to null. Parameter names differ in case (value3 against
        /// Value4), and named arguments must match the exact spelling. The result is a BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809638)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string MDT(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                string Address, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string value1, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string value2, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Code, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string value3, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Value4, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Value5, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Value6, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Value7, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Value8);
        
        /// <summary>
        /// Value is a 32-bit int by value; Ind and Srv are required ref shorts; Pwr is an optional
        /// ref BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809647)]
        void SetOutPrx(
                [System.Runtime.InteropServices.InAttribute()] 
                int Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Declares the same parameter list as WR and WL: an in-only BSTR Address, ref shorts Ind
        /// and Srv, and optional BSTRs Value and Code. The result is a bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809662)]
        bool WY(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Code);
        
        /// <summary>
        /// CodeByte goes in as a BSTR, and the result is an unsigned byte in the range 0..255.
        /// Assigning it to a signed type needs no cast, but arithmetic on it promotes to int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809671)]
        byte ByteDecode([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string CodeByte);
        
        /// <summary>
        /// Value is an in-only BSTR; Ind and Srv are required ref shorts; Pwr is optional and sent
        /// as null when omitted.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809680)]
        void CommandScene(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Ind is a short by value and Srv a required ref short. The method returns nothing, so Srv
        /// is the only value that can come back.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809681)]
        void ReadDimmer(
                [System.Runtime.InteropServices.InAttribute()] 
                short Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Register is a short by value; Value, Ind and Srv are required ref shorts, so the
        /// caller's Value may be altered by the call. Pwr is optional.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809682)]
        void WriteDimmer(
                [System.Runtime.InteropServices.InAttribute()] 
                short Register, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Takes no arguments and returns nothing. A caller can only detect failure through a
        /// thrown exception; there is no result to test.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809691)]
        void StartServer();
        
        /// <summary>
        /// Same empty signature as StartServer, in the next vtable slot. Keep the two in this
        /// order.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809692)]
        void StartWorkstation();
        
        /// <summary>
        /// myName is an in-only BSTR. ISActive is a ref bool marshaled as VARIANT_BOOL in both
        /// directions, so the caller's initial value reaches the object and may be replaced. The
        /// result is a 32-bit int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809693)]
        int SerchApp(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string myName, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref bool ISActive);
        
        /// <summary>
        /// lForm is marshaled as an IDispatch pointer in both directions, so the argument must be
        /// an object the runtime can expose through IDispatch. Because it is ref, the caller's
        /// variable may point to a different object afterward.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809719)]
        void LockMouse(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] 
                ref object lForm);
        
        /// <summary>
        /// Takes no arguments, unlike LockMouse, so no object reference is passed to the COM side
        /// by this call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809720)]
        void UnlockMouse();
        
        /// <summary>
        /// Flag is a short by value, Srv a required ref short, and Value an optional ref BSTR
        /// defaulting to null. The result is a VARIANT_BOOL read as bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809737)]
        bool Ext_Process_Flag(
                [System.Runtime.InteropServices.InAttribute()] 
                short Flag, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Value);
        
        /// <summary>
        /// Value is an in-only BSTR; Ind and Srv are required ref shorts; Pwr is optional with no
        /// default.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809746)]
        void WriteEnabledCnfDSP(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Code here is a required in-only BSTR, unlike the optional ref Code in the read members.
        /// Ind and Srv are required ref shorts; Pwr is optional.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809747)]
        void WriteDSPSetting(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Code, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Cmd is an in-only BSTR. Id and Srv are required ref shorts. Value is an optional ref
        /// BSTR that may carry data back when supplied.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809756)]
        void MultimediaPlayer(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Cmd, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Id, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Value);
        
        /// <summary>
        /// key is a short by value. name1, name2, nameValue and Value are all required ref BSTRs,
        /// so four string variables are needed, and any of them may be replaced. The result is a
        /// BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809758)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string IntSyswin(
                [System.Runtime.InteropServices.InAttribute()] 
                short key, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string name1, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string name2, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string nameValue, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Value);
        
        /// <summary>
        /// Ind is a short by value and Srv a required ref short. The result is a BSTR. CounterIn2
        /// and CounterIn3 repeat this signature in the next two slots.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809768)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string CounterIn1(
                [System.Runtime.InteropServices.InAttribute()] 
                short Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Identical signature to CounterIn1: a short Ind, a ref short Srv and a BSTR result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809769)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string CounterIn2(
                [System.Runtime.InteropServices.InAttribute()] 
                short Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Identical signature to CounterIn1 and CounterIn2, placed after them in the vtable.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809770)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string CounterIn3(
                [System.Runtime.InteropServices.InAttribute()] 
                short Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Takes the same short Ind and ref short Srv as the counters above but returns nothing, so
        /// only Srv can come back.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809771)]
        void ReadCounter(
                [System.Runtime.InteropServices.InAttribute()] 
                short Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Takes no arguments and returns a BSTR converted to a string. A null BSTR would arrive as
        /// null.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809772)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ObjVersion();
        
        /// <summary>
        /// NumReg, Ind and Srv are required ref shorts after an in-only Address. Value declares an
        /// explicit default, so omitting it passes an empty string rather than null. Code has no
        /// default, so omitting it passes null. The result is a 32-bit int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809787)]
        int DTHP(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 NumReg, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Code);
        
        /// <summary>
        /// Address is a short by value, and Ind and Srv are required ref shorts. The result is
        /// returned as Drive_Xcomm.Flag, and its marshaling follows that type's own definition.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809788)]
        Drive_Xcomm.Flag HP_ReadIO(
                [System.Runtime.InteropServices.InAttribute()] 
                short Address, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Registry is an in-only BSTR. Root, key, Section and nameValue are required ref BSTRs.
        /// Value is optional with the declared default "*", so that string is sent when Value is
        /// omitted, not null. The result is a BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809798)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string XML(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                string Registry, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Root, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string key, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Section, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string nameValue, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute("*")] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Value);
        
        /// <summary>
        /// Buffer is a 32-bit int by value; Ind and Srv are required ref shorts. The result is a
        /// 4-byte float, so exact comparisons are unreliable.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809817)]
        float BufferCount(
                [System.Runtime.InteropServices.InAttribute()] 
                int Buffer, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Pause is an in-only int with a C# default of 10, so CallFilter() sends 10. Nothing comes
        /// back apart from a possible exception.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809819)]
        void CallFilter([System.Runtime.InteropServices.InAttribute()] int Pause = 10);
        
        /// <summary>
        /// Index is a short by value; Ind and Srv are required ref shorts. Pwr is optional with no
        /// default, so omitting it sends null.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809830)]
        void ReadDaikinMode(
                [System.Runtime.InteropServices.InAttribute()] 
                short Index, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Command is a 32-bit int here, whereas SysCnf takes a BSTR Command. Value is a required
        /// ref BSTR that may be replaced. Ind and Srv are required ref shorts.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809841)]
        void HP_ReadConfiguration(
                [System.Runtime.InteropServices.InAttribute()] 
                int Command, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Same as HP_ReadConfiguration, plus a required ref BSTR Pwr at the end. None of the five
        /// parameters can be left out.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809842)]
        void HP_WriteConfiguration(
                [System.Runtime.InteropServices.InAttribute()] 
                int Command, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// DayWeek is the first parameter here and is passed by value. Master, Node, Ind and Srv
        /// are required ref shorts that the object may overwrite.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809843)]
        void HP_ReadChrono(
                [System.Runtime.InteropServices.InAttribute()] 
                short DayWeek, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Master, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Node, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Master is by value, followed by fourteen required ref shorts and a required Pwr. DayWeek
        /// comes near the end here but first in HP_ReadChrono, so positional calls must follow each
        /// signature's own order. Hour1 to Hour8 need eight separate variables.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809844)]
        void HP_WriteChrono(
                [System.Runtime.InteropServices.InAttribute()] 
                short Master, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Node, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Group, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Hour1, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Hour2, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Hour3, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Hour4, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Hour5, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Hour6, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Hour7, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Hour8, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 DayWeek, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Num_Inp is a short by value. MasterIO and SlaveIO are ref shorts, and IS_Slave is a ref
        /// bool sent as VARIANT_BOOL. Ind, Srv and Pwr are required refs.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809845)]
        void ResetOneInputIO(
                [System.Runtime.InteropServices.InAttribute()] 
                short Num_Inp, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 MasterIO, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 SlaveIO, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref bool IS_Slave, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Mode is an unsigned byte, 0..255. Channel, Value, Delay1, Delay2, Ind and Srv are
        /// required ref shorts. Attended is optional and is false when omitted. Pwr defaults to an
        /// empty string rather than null.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809856)]
        void DMX_SetValue(
                [System.Runtime.InteropServices.InAttribute()] 
                byte Mode, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Channel, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Delay1, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Delay2, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                ref bool Attended, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Mode is a byte by value; Channel, Ind and Srv are required ref shorts. There are no
        /// optional parameters.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809857)]
        void DMX_ReadValue(
                [System.Runtime.InteropServices.InAttribute()] 
                byte Mode, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Channel, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Same parameter list as DMX_ReadValue, in the following vtable slot.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809858)]
        void DMX_ReadDefaultValue(
                [System.Runtime.InteropServices.InAttribute()] 
                byte Mode, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Channel, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Value here is a ref byte, while DMX_SetValue takes a short. A short in a variable needs
        /// a cast, and in an unchecked context 300 wraps to 300 - 256 = 44. Pwr defaults to an
        /// empty string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809859)]
        void DMX_WriteDefaultValue(
                [System.Runtime.InteropServices.InAttribute()] 
                byte Mode, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Channel, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref byte Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Ind is a short by value and Srv a required ref short. Pwr is optional and defaults to an
        /// empty string when omitted.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809860)]
        void DMX_Reset(
                [System.Runtime.InteropServices.InAttribute()] 
                short Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// XC_Code is an int by value. Data is a required ref BSTR. Ind is a 32-bit int here, not a
        /// short, so an Int16 variable will not compile for it. Pwr defaults to an empty string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809871)]
        void WriteValue(
                [System.Runtime.InteropServices.InAttribute()] 
                int XC_Code, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Data, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref int Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Declares the same parameters as WriteValue, including the 32-bit ref Ind and the
        /// empty-string default for Pwr.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809872)]
        void ReadValue(
                [System.Runtime.InteropServices.InAttribute()] 
                int XC_Code, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Data, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref int Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// WordValue is a 32-bit int by value. The result is returned as Drive_Xcomm.Flag, the same
        /// return type as HP_ReadIO.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809873)]
        Drive_Xcomm.Flag WordDecode([System.Runtime.InteropServices.InAttribute()] int WordValue);
        
        /// <summary>
        /// NPhone is an in-only BSTR. Activity and Svr are ref shorts, and VAddress is a ref int.
        /// Master is optional with the declared default 5. Pwr is optional with no default, so
        /// omitting it passes null.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809884)]
        void Enabled_Phone(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Activity, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref int VAddress, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Svr, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(5)))] 
                ref System.Int16 Master, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Ind is a 32-bit int by value. Pwr defaults to an empty string. MasterHP is an optional
        /// ref bool that is false when omitted.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809885)]
        void DeleteGsmLog(
                [System.Runtime.InteropServices.InAttribute()] 
                int Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                ref bool MasterHP);
        
        /// <summary>
        /// Extends DeleteGsmLog's parameters with an optional ref int NumLog that has the declared
        /// default 65535, which fits in an int. MasterHP is a bool here.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809886)]
        void ReadGsmLog(
                [System.Runtime.InteropServices.InAttribute()] 
                int Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                ref bool MasterHP, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute(65535)] 
                ref int NumLog);
        
        /// <summary>
        /// NPhone is an in-only BSTR and Ind a ref int. MasterHP is a short with default 0 here,
        /// whereas DeleteGsmLog and ReadGsmLog declare it as bool, so a variable of one type cannot
        /// be reused for the other.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809887)]
        void CheckPhone(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref int Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] 
                ref System.Int16 MasterHP);
        
        /// <summary>
        /// Ind is an int by value; Srv is a required ref short; MasterHP is an optional ref short
        /// that defaults to 0.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809888)]
        void ReadPhone(
                [System.Runtime.InteropServices.InAttribute()] 
                int Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] 
                ref System.Int16 MasterHP);
        
        /// <summary>
        /// Same parameter list as ReadPhone, including the short MasterHP with default 0.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809889)]
        void DeleteAllPhone(
                [System.Runtime.InteropServices.InAttribute()] 
                int Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] 
                ref System.Int16 MasterHP);
        
        /// <summary>
        /// NameFile is an in-only BSTR. MyMonth is an optional ref byte (0 when omitted). MyYear
        /// and RootData are optional ref BSTRs (null when omitted). MyYear is a string, not a
        /// number.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809890)]
        void Log_Show(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string NameFile, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                ref byte MyMonth, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string MyYear, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string RootData);
        
        /// <summary>
        /// Adds a ref short Ind to the Send_SMS pattern: PhoneNumber by value, then Msg, Ind, Srv
        /// and Pwr as required refs.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809898)]
        void Send_SMS_HP(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string PhoneNumber, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Msg, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Maps one 32-bit int to another. Valore goes in by value and the result comes back
        /// through the retval slot.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809909)]
        int WordToInteger([System.Runtime.InteropServices.InAttribute()] int Valore);
        
        /// <summary>
        /// Also maps int to int, with parameter Value. The conversion itself happens in the COM
        /// object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809910)]
        int IntegertoWord([System.Runtime.InteropServices.InAttribute()] int Value);
        
        /// <summary>
        /// Extends Enabled_Phone with a ref short TimeFrame after Activity. Master again defaults
        /// to 5, and Pwr has no default.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809921)]
        void Enabled_PhonePass(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Activity, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 TimeFrame, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref int VAddress, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Svr, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(5)))] 
                ref System.Int16 Master, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// NBand is a short by value; Ind is a 32-bit ref int; Srv is a ref short; Pwr defaults to
        /// an empty string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809932)]
        void Read_Band(
                [System.Runtime.InteropServices.InAttribute()] 
                short NBand, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref int Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// NBand is by value. StartHour and StopHour are required ref BSTRs. Address and Svr are
        /// required ref shorts. Pwr is optional with no default.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809933)]
        void Set_Band(
                [System.Runtime.InteropServices.InAttribute()] 
                short NBand, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string StartHour, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string StopHour, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Address, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Svr, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Master is by value; Line, Ballast, Value, Ind and Srv are required ref shorts. Pwr
        /// defaults to an empty string when omitted.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809944)]
        void DALI_OnOff_Ballast(
                [System.Runtime.InteropServices.InAttribute()] 
                short Master, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Line, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ballast, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Same shape as DALI_OnOff_Ballast, with Group in place of Ballast, in the following slot.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809945)]
        void DALI_OnOff_Group(
                [System.Runtime.InteropServices.InAttribute()] 
                short Master, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Line, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Group, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// level and Fade are ref bytes, limited to 0..255. Line, Ballast, Ind and Srv are ref
        /// shorts. Pwr defaults to an empty string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809946)]
        void DALI_Dimmer_Ballast(
                [System.Runtime.InteropServices.InAttribute()] 
                short Master, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Line, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ballast, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref byte level, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref byte Fade, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Same parameters as DALI_Dimmer_Ballast, with Group in place of Ballast. level and Fade
        /// remain bytes.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809947)]
        void DALI_Dimmer_Group(
                [System.Runtime.InteropServices.InAttribute()] 
                short Master, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Line, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Group, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref byte level, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref byte Fade, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// SceneL1 and SceneL2 are passed as ref System.Array, so the object may replace either
        /// array, and the caller's variable then refers to the returned array. Ind and Srv are ref
        /// shorts; Pwr defaults to an empty string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809948)]
        void DALI_Go_To_Scene(
                [System.Runtime.InteropServices.InAttribute()] 
                short Master, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Array SceneL1, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Array SceneL2, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Ind is a short by value and Srv a required ref short. Nothing is returned.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809949)]
        void HP_ReadStatusDALI(
                [System.Runtime.InteropServices.InAttribute()] 
                short Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Every parameter is ref, including Master, so none can be a literal unless C# creates a
        /// temporary, and any value written back is then lost. Cmd is an int and PacWrite a
        /// VARIANT_BOOL. The result is a BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809968)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string FillPacket(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Master, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Node, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref bool PacWrite, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref int Cmd, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string subCmd);
        
        /// <summary>
        /// Master is by value. Zone is a ref short and Value a 32-bit ref int. Ind and Srv are ref
        /// shorts. Pwr defaults to an empty string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809979)]
        void Set_Digital_AV(
                [System.Runtime.InteropServices.InAttribute()] 
                short Master, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Zone, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref int Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Master is by value; Zone, Ind and Srv are required ref shorts. There is no Value
        /// parameter.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809980)]
        void Read_Digital_AV(
                [System.Runtime.InteropServices.InAttribute()] 
                short Master, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Zone, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Adds a ref short Command before the ref int Value in the Set_Digital_AV pattern. Pwr
        /// defaults to an empty string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809981)]
        void Set_Analog_AV(
                [System.Runtime.InteropServices.InAttribute()] 
                short Master, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Zone, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Command, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref int Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Master is by value; Zone, Command, Ind and Srv are required ref shorts.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809982)]
        void Read_Analog_AV(
                [System.Runtime.InteropServices.InAttribute()] 
                short Master, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Zone, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Command, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Master is by value; Scenery, Ind and Srv are ref shorts. Pwr defaults to an empty
        /// string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809983)]
        void Set_Scenery_AV(
                [System.Runtime.InteropServices.InAttribute()] 
                short Master, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Scenery, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// IR_Command is a ref System.Array that the object may replace. Ind and Srv are ref
        /// shorts. Pwr defaults to an empty string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809984)]
        void IR_Command_AV(
                [System.Runtime.InteropServices.InAttribute()] 
                short Master, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Array IR_Command, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Master is by value; Ind and Srv are ref shorts. Pwr defaults to an empty string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809995)]
        void Reset_AV(
                [System.Runtime.InteropServices.InAttribute()] 
                short Master, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// CPU_Address is a short by value. Master, Node and Srv are ref shorts. The int result is
        /// wider than the input, as with VirtualAddress.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610810011)]
        int VirtualCpu_Address(
                [System.Runtime.InteropServices.InAttribute()] 
                short CPU_Address, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Master, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Node, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Both parameters are optional, so StandbySvr() is a valid call. Value is an in-only BSTR
        /// defaulting to an empty string. Code is a ref BSTR defaulting to null. The result is a
        /// bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610810014)]
        bool StandbySvr(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                string Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Code);
        
        /// <summary>
        /// Ind is a short by value and Srv a ref short. Nothing is returned.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610810025)]
        void Status(
                [System.Runtime.InteropServices.InAttribute()] 
                short Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv);
        
        /// <summary>
        /// Register is an int by value. Bit is a ref byte, and Value a ref bool sent as
        /// VARIANT_BOOL. Ind and Srv are ref shorts. Code is optional. The result is an int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610810041)]
        int WriteBit(
                [System.Runtime.InteropServices.InAttribute()] 
                int Register, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref byte Bit, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref bool Value, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Code);
        
        /// <summary>
        /// Cmd is a short here, while FillPacket takes a 32-bit int Cmd, so a value above 32767
        /// needs an explicit narrowing cast. SendWrite is a ref bool. Pwr has a non-empty declared
        /// default that is sent when the argument is omitted.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610810055)]
        void SendFillPacked(
                [System.Runtime.InteropServices.InAttribute()] 
                short Master, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Node, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Cmd, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string subCmd, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref bool SendWrite, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute("pippo")] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Master is by value; Node, Ind and Srv are ref shorts. Pwr defaults to an empty string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610810066)]
        void SendEnabled(
                [System.Runtime.InteropServices.InAttribute()] 
                short Master, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Node, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Address is in-only. Subject and Msg are ref BSTRs. Srv is a ref short. Attachment
        /// defaults to an empty string. Pwr is optional with no default, so omitting it sends null.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610810084)]
        void Service_Email(
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Subject, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Msg, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Attachment, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Master is by value; NBand, Ind and Srv are ref shorts. Pwr defaults to an empty string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610810095)]
        void Read_BandPhonePass(
                [System.Runtime.InteropServices.InAttribute()] 
                short Master, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 NBand, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
        
        /// <summary>
        /// Hours and minutes travel as four separate ref BSTRs: StartHour, StartMinute, StopHour
        /// and StopMinute. Set_Band takes only hours. Ind and Srv are ref shorts, and Pwr defaults
        /// to an empty string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610810096)]
        void Set_BandPhonePass(
                [System.Runtime.InteropServices.InAttribute()] 
                short Master, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 NBand, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string StartHour, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string StartMinute, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string StopHour, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string StopMinute, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Ind, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                ref System.Int16 Srv, 
                [System.Runtime.InteropServices.InAttribute()] 
                [System.Runtime.InteropServices.OutAttribute()] 
                [System.Runtime.InteropServices.OptionalAttribute()] 
                [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] 
                [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] 
                ref string Pwr);
    }
}
