/*
 * Declares a COM interface so managed code can call methods on an existing COM object; none of the
 * members has a body, and the runtime builds each call from the declaration. A caller casts a COM
 * object to this interface, and each call passes through the runtime's interop stub into the
 * object, then comes back as a return value or through ref arguments the object may overwrite.
 * Strings cross as BSTRs, object results as VARIANTs, and bools as COM booleans. A failing HRESULT
 * from the object arrives as an exception, since no member preserves its signature. Member order
 * must match the object's vtable, and DispIds must match its type library.
 */
namespace Drive_Xcomm {
    using System.Runtime.CompilerServices;
    using System;
    
    /// <summary>
    /// ComImport with this GUID tells the runtime this describes an existing COM interface, and the
    /// GUID is the interface id it queries for on a cast, so changing it makes every cast fail. No
    /// InterfaceType attribute is given, so the interface is treated as dual: early-bound calls use
    /// vtable slots in declaration order, and inserting, removing or reordering a member shifts the
    /// slot of every member below it. The TypeLibType value 16 is the hidden flag of
    /// TypeLibTypeFlags.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    [System.Runtime.InteropServices.GuidAttribute("63BE2C58-8ECD-4825-B120-0698AFECA700")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface XComm___v1 {
        
        /// <summary>
        /// The property and both accessors carry the same DispId, matching how IDispatch addresses
        /// a property get and put through a single member id; the bool marshals to and from a COM
        /// boolean.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        bool DisabledServer {
            // InternalCall means the runtime's interop stub supplies the body and forwards the
            // read to the COM object.
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // The In attribute on the implicit value parameter limits marshaling to the
            // caller-to-object direction, so nothing is copied back on set.
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// NCard goes by value; Activity, VAddress and Svr are by reference, so the object gets
        /// pointers and anything it writes lands in the caller's variables. C# lets calls to a
        /// ComImport interface drop the ref keyword, but the compiler then passes a temporary and
        /// any written-back value is lost. Pwr and Delay are optional and may be left out.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809350)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Enabled_Card([System.Runtime.InteropServices.InAttribute()] int NCard, ref short Activity, ref int VAddress, ref short Svr, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr, [System.Runtime.InteropServices.OptionalAttribute()] ref short Delay);
        
        /// <summary>
        /// VAddress is an int here, while ReadNumTransAux takes a short VAddress; a value such as
        /// 40000 fits this parameter but overflows a short, which tops out at 32767. Svr is by
        /// reference and Pwr optional, as in Enabled_Card.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809351)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadCard([System.Runtime.InteropServices.InAttribute()] int VAddress, ref short Svr, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes no arguments and reports only through the bool result; a failing HRESULT from the
        /// object is thrown as an exception rather than returned as false.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809352)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ConnectSRV();
        
        /// <summary>
        /// Same shape as ConnectSRV at the next DispId; both take no arguments and give back only a
        /// COM boolean converted to bool.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809353)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ConnectWS();
        
        /// <summary>
        /// PhoneNumber is the only in-only argument; Msg, Srv and Pwr are by reference and none is
        /// optional, so every call supplies all four. Send_E_Mail and Send_Fax share this exact
        /// parameter shape.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809359)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Send_SMS([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string PhoneNumber, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, ref short Srv, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Msg is a ref BSTR, so the object may hand back a different string than it received; a
        /// caller reusing the variable after the call sees whatever the object left in it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809360)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Send_E_Mail([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, ref short Srv, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Srv is a short here, as in the other send methods, unlike the int Srv of ReadLogCard and
        /// DeleteAllMemoryAux, so the same variable cannot be passed by ref to both groups.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809361)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Send_Fax([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FaxNumber, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, ref short Srv, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// The result is marshaled as a VARIANT and surfaces as object, so callers must test its
        /// runtime type; an empty VARIANT comes back as null. Voice is optional and by reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809367)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object LocalVoice([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg, [System.Runtime.InteropServices.OptionalAttribute()] ref short Voice);
        
        /// <summary>
        /// Same parameter list and VARIANT result as LocalVoice; the two differ only in DispId and
        /// vtable position, so keeping both in place keeps calls routed to the right member.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809368)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object VoiceOnTheNet([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg, [System.Runtime.InteropServices.OptionalAttribute()] ref short Voice);
        
        /// <summary>
        /// IP is in-only while Port is a by-reference int, so passing a literal port relies on the
        /// compiler's temporary; Msg is a ref BSTR, Srv optional, and the result is a VARIANT
        /// surfaced as object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809375)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object WriteSocket([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string IP, ref int Port, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, [System.Runtime.InteropServices.OptionalAttribute()] ref short Srv);
        
        /// <summary>
        /// One in-only BSTR goes in and a BSTR comes back; the marshaler converts the returned BSTR
        /// into a managed string and frees the unmanaged copy.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809382)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string SendPassword([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Pass);
        
        /// <summary>
        /// VAddress is a short here, so values above 32767 cannot be passed; the signature's only
        /// output channel besides exceptions is the by-reference Srv.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809389)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadNumTransAux([System.Runtime.InteropServices.InAttribute()] short VAddress, ref short Srv);
        
        /// <summary>
        /// Srv is declared int here rather than short, so a short variable cannot be passed by ref
        /// and the object reads and writes four bytes through the pointer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809390)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadLogCard([System.Runtime.InteropServices.InAttribute()] int VAddress, ref int Srv);
        
        /// <summary>
        /// Like ReadLogCard it takes an int Srv, and it adds a Pwr that is by reference and not
        /// optional, so every call needs a string variable for it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809391)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DeleteAllMemoryAux([System.Runtime.InteropServices.InAttribute()] int VAddress, ref int Srv, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Returns a short with no arguments, so the result lies between -32768 and 32767; MaxPlc
        /// and MaxEny share this signature.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809399)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short MaxSrv();
        
        /// <summary>
        /// Same no-argument short signature as MaxSrv at the next DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809400)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short MaxPlc();
        
        /// <summary>
        /// Ind goes in by value, Srv by reference, and the int result comes back directly, so the
        /// result may exceed the range of the short index passed in.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809401)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int PlcType([System.Runtime.InteropServices.InAttribute()] short Ind, ref short Srv);
        
        /// <summary>
        /// Address is an in-only BSTR, Ind and Srv are required by-reference shorts, and ShortDt,
        /// Value and Code are optional by-reference arguments; ShortDt crosses as a COM boolean.
        /// LDT has an identical parameter list and result type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809402)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int DT([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref bool ShortDt, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address is a by-value short without the In attribute; for a value type passed by value
        /// this changes nothing, as no copy comes back. The BSTR result is converted to a managed
        /// string and freed by the marshaler.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809403)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string WK0(short Address, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address is an in-only BSTR, Ind and Srv are by reference, and the bool result is a COM
        /// boolean; PLC_OUT has the same shape at the next DispId, so argument types alone cannot
        /// tell the two apart.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809406)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool PLC_IN([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv);
        
        /// <summary>
        /// Same signature as PLC_IN; only vtable position and DispId separate them.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809407)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool PLC_OUT([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv);
        
        /// <summary>
        /// Extends the Address, Ind, Srv pattern with optional by-reference Value and Code BSTRs
        /// and returns a COM boolean; WL and WY share this list and result.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809410)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool WR([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Same parameter list as WR but returns an int instead of a bool.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809411)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SV([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Keeps only the required Address, Ind and Srv of SV's list and returns an int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809412)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int EV([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv);
        
        /// <summary>
        /// Unlike WK0 there is no Srv, so Address and the two optional BSTRs are the only inputs,
        /// and the BSTR result is the only required output.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809413)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string WK1(short Address, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address, Ind and Srv only, with a bool result; MY adds optional Value and Code to the
        /// same shape.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809414)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool MX([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv);
        
        /// <summary>
        /// MX's parameters plus optional by-reference Value and Code.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809415)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool MY([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address is a by-value short, not a BSTR as in PLC_IN, so callers pass a number rather
        /// than text; Ind and Srv are by reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809416)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool IH(short Address, ref short Ind, ref short Srv);
        
        /// <summary>
        /// IH's parameters plus optional by-reference Value and Code, still returning a COM
        /// boolean.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809417)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool OH(short Address, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Identical parameter list and bool result to WR; only the DispId and vtable slot differ.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809420)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool WL([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Identical parameter list and int result to DT, including the optional ShortDt COM
        /// boolean.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809421)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int LDT([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref bool ShortDt, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Ind is in-only, Srv by reference, and Value and Code optional; K1 has the same list
        /// without Srv.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809422)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool K0([System.Runtime.InteropServices.InAttribute()] short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Drops Srv from K0's list, so Ind and the optional BSTRs are the only arguments.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809423)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool K1([System.Runtime.InteropServices.InAttribute()] short Ind, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Point is in-only; the optional Value and Code are by reference and may come back
        /// changed, while the BSTR result returns as a managed string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809439)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string DataPoint([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Point, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// One in-only BSTR in and one BSTR result out, with no by-reference channel.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809455)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string Send_Log([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg);
        
        /// <summary>
        /// Same no-argument short signature as MaxSrv and MaxPlc, but its slot lies much further
        /// down, so it depends on the position of every member declared above it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809463)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short MaxEny();
        
        /// <summary>
        /// Ind is in-only and Srv by reference; the result is a BSTR rather than a number.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809472)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string EnergyData([System.Runtime.InteropServices.InAttribute()] short Ind, ref short Srv);
        
        /// <summary>
        /// Value is the in-only first argument here, with Ind and Srv by reference and Code
        /// optional, so the order differs from the Address-first methods and their positional
        /// argument layouts cannot be reused.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809473)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string AuxEnergy([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address goes in by value, Srv by reference, and the result is a short; VirtualAddress
        /// later takes a short and returns an int, so an int result such as 70000 cannot be passed
        /// back into a short parameter.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809474)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short CPU_Address([System.Runtime.InteropServices.InAttribute()] short Address, ref short Srv);
        
        /// <summary>
        /// Num_card is in-only; level, Data and Ora are required by-reference BSTRs and XData1 and
        /// XData2 optional, so callers need string variables for the first three.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809482)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short Local_card([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Num_card, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string level, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Ora, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string XData1, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string XData2);
        
        /// <summary>
        /// Num_Fascia is in-only, Inizio and Fine are by-reference BSTRs, Address and Svr
        /// by-reference shorts, and Pwr optional; Set_Band has the same types in the same order.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809483)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_Fasce([System.Runtime.InteropServices.InAttribute()] short Num_Fascia, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Inizio, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Fine, ref short Address, ref short Svr, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Code is an in-only int, Srv by reference, and Data an optional by-reference BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809491)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Busy([System.Runtime.InteropServices.InAttribute()] int Code, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data);
        
        /// <summary>
        /// NameFile is in-only and Srv optional, so a call with only the file name compiles.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809492)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void FrameCapture([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string NameFile, [System.Runtime.InteropServices.OptionalAttribute()] ref short Srv);
        
        /// <summary>
        /// TimeRecorder is a by-value short, so it can be at most 32767; unlike FrameCapture,
        /// NameFile is passed by reference here.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809493)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void VideoCapture([System.Runtime.InteropServices.InAttribute()] short TimeRecorder, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string NameFile, [System.Runtime.InteropServices.OptionalAttribute()] ref short Srv);
        
        /// <summary>
        /// Value is an in-only short and Srv optional; SetLowerLimit has the same shape.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809494)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetUpperLimit([System.Runtime.InteropServices.InAttribute()] short Value, [System.Runtime.InteropServices.OptionalAttribute()] ref short Srv);
        
        /// <summary>
        /// Its Value is independent of SetUpperLimit's in the signature, so any relation between
        /// the two limits is not enforced here.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809495)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetLowerLimit([System.Runtime.InteropServices.InAttribute()] short Value, [System.Runtime.InteropServices.OptionalAttribute()] ref short Srv);
        
        /// <summary>
        /// Destination is an in-only int, NameFile a by-reference BSTR, and Srv optional.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809496)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MyVideo([System.Runtime.InteropServices.InAttribute()] int Destination, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string NameFile, [System.Runtime.InteropServices.OptionalAttribute()] ref short Srv);
        
        /// <summary>
        /// Takes a short named CPU_Address and returns an int, the reverse widths of CPU_Address,
        /// with Srv by reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809502)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int VirtualAddress([System.Runtime.InteropServices.InAttribute()] short CPU_Address, ref short Srv);
        
        /// <summary>
        /// Returns a float, a 32-bit single with about seven significant digits; for example,
        /// 16777217 cannot be held exactly and rounds to 16777216.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809507)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        float TaskTime([System.Runtime.InteropServices.InAttribute()] int Process, ref short Srv);
        
        /// <summary>
        /// Command is an in-only BSTR and the result a BSTR; SysCnfAux and SysCnfPlc add an
        /// optional by-reference Value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809508)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string SysCnf([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Command);
        
        /// <summary>
        /// Address is a by-value short, Ind and Srv are by reference, and the BSTR result returns
        /// as a managed string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809521)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string MSV(short Address, ref short Ind, ref short Srv);
        
        /// <summary>
        /// MSV's parameters plus optional by-reference Value and Code.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809522)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string MEV(short Address, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Ind is in-only, Srv by reference, and Pwr by reference and required, unlike the optional
        /// Pwr of many other members.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809530)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ResetInput([System.Runtime.InteropServices.InAttribute()] short Ind, ref short Srv, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// ValueLed is in-only; ValueBuzzer, Ind and Srv are by-reference shorts and Pwr is
        /// required.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809538)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetLedPRX([System.Runtime.InteropServices.InAttribute()] short ValueLed, ref short ValueBuzzer, ref short Ind, ref short Srv, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Num_Inp is in-only; Ind, Srv and a required Pwr follow by reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809546)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ResetOneInput([System.Runtime.InteropServices.InAttribute()] short Num_Inp, ref short Ind, ref short Srv, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Value is an in-only BSTR rather than a number; TimeOFF, Ind and Srv are by reference and
        /// Pwr optional. WriteDSPBackLight has the same list.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809554)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteDSPBuzzer([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, ref short TimeOFF, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same parameter list as WriteDSPBuzzer; only DispId and slot differ.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809555)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteDSPBackLight([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, ref short TimeOFF, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// After Msg come eight by-reference shorts in a row, Num_Line through Srv, so swapped
        /// positions still compile; named arguments guard against that. Pwr is optional.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809556)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DSPWriteMsg([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg, ref short Num_Line, ref short LineMode, ref short BuzzMode, ref short BuzzTime, ref short LedMode, ref short LedTime, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// MsgL1 is in-only and MsgL2 and MsgL3 are by-reference BSTRs; there is no Num_Line, so
        /// the seven shorts start at LineMode.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809557)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DSPWrite3Msg([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string MsgL1, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL2, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL3, ref short LineMode, ref short BuzzMode, ref short BuzzTime, ref short LedMode, ref short LedTime, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// DSPWrite3Msg's list with a fourth by-reference line string, MsgL4, before the same seven
        /// shorts.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809558)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DSPWrite4Msg([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string MsgL1, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL2, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL3, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL4, ref short LineMode, ref short BuzzMode, ref short BuzzTime, ref short LedMode, ref short LedTime, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is in-only, Srv by reference, and Pwr optional.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809559)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadDisplay([System.Runtime.InteropServices.InAttribute()] short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Button is in-only; Ind and Srv by reference and Pwr optional.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809567)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ResetButtonDSP([System.Runtime.InteropServices.InAttribute()] short Button, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// SysCnf's Command plus an optional by-reference Value that the object may overwrite.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809584)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string SysCnfAux([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Command, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Same signature as SysCnfAux at the next DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809585)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string SysCnfPlc([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Command, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// A single in-only BSTR and no result, so only an exception from a failing HRESULT reports
        /// a problem.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809586)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ProcessName([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);
        
        /// <summary>
        /// WordOut is by reference and lacks the In attribute that most first arguments carry, so
        /// it crosses in both directions.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809594)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetAllOutput([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string WordOut, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Code is an in-only int; Ind and Srv by reference; Value and Pwr optional.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809595)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SubCode([System.Runtime.InteropServices.InAttribute()] int Code, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Value is an in-only short; Ind and Srv by reference and Pwr optional.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809596)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadLogCassaforte([System.Runtime.InteropServices.InAttribute()] short Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// CodeImp is in-only; CardNum is a by-reference int, level and Timeframes by-reference
        /// shorts, the three flag and schedule strings by-reference BSTRs, and Data1 and Data2
        /// optional ints; the result is a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809618)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string WriteCard([System.Runtime.InteropServices.InAttribute()] int CodeImp, ref int CardNum, ref short level, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string FlagControl, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string DateScad, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string HourScad, ref short Timeframes, [System.Runtime.InteropServices.OptionalAttribute()] ref int Data1, [System.Runtime.InteropServices.OptionalAttribute()] ref int Data2);
        
        /// <summary>
        /// CodeB and LivB are optional and come after the optional Pwr, so a C# caller supplying
        /// CodeB must either pass Pwr too or name CodeB.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809627)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteValidCode([System.Runtime.InteropServices.InAttribute()] int CodeA, ref short LivA, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr, [System.Runtime.InteropServices.OptionalAttribute()] ref int CodeB, [System.Runtime.InteropServices.OptionalAttribute()] ref short LivB);
        
        /// <summary>
        /// value1 and value2 are required by-reference BSTRs placed before Ind and Srv; then come
        /// optional Code and six optional values, value3 through Value8, so named arguments are the
        /// practical way to set a late one.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809638)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string MDT([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string value1, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string value2, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string value3, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value4, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value5, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value6, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value7, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value8);
        
        /// <summary>
        /// Value is an in-only int; Ind and Srv by reference and Pwr optional.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809647)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetOutPrx([System.Runtime.InteropServices.InAttribute()] int Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same parameter list and bool result as WR and WL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809662)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool WY([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Takes an in-only BSTR and returns a byte, so the result is limited to 0 through 255.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809671)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte ByteDecode([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string CodeByte);
        
        /// <summary>
        /// Value is an in-only BSTR; Ind and Srv by reference and Pwr optional.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809680)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CommandScene([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is in-only and Srv by reference, with no result value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809681)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadDimmer([System.Runtime.InteropServices.InAttribute()] short Ind, ref short Srv);
        
        /// <summary>
        /// Register is in-only; Value, Ind and Srv are by-reference shorts and Pwr optional.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809682)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteDimmer([System.Runtime.InteropServices.InAttribute()] short Register, ref short Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// No arguments and no result; only an exception reports failure.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809691)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void StartServer();
        
        /// <summary>
        /// Same empty signature as StartServer at the next DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809692)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void StartWorkstation();
        
        /// <summary>
        /// Returns an int and also writes through ISActive, a by-reference COM boolean, giving two
        /// outputs from one call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809693)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SerchApp([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string myName, ref bool ISActive);
        
        /// <summary>
        /// lForm is marshaled as an IDispatch pointer, so the object passed must be reachable
        /// through IDispatch; being by reference, the object may replace the caller's reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809719)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void LockMouse([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object lForm);
        
        /// <summary>
        /// Takes no arguments, so nothing in its signature names the object LockMouse received.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809720)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void UnlockMouse();
        
        /// <summary>
        /// Flag is an in-only short, Srv by reference, Value optional, and the result a COM
        /// boolean.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809737)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool Ext_Process_Flag([System.Runtime.InteropServices.InAttribute()] short Flag, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Value is an in-only BSTR; Ind and Srv by reference and Pwr optional.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809746)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteEnabledCnfDSP([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Code is an in-only BSTR here, not a number; Ind and Srv by reference and Pwr optional.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809747)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteDSPSetting([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Code, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Cmd is in-only; Id and Srv are by-reference shorts and Value an optional BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809756)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MultimediaPlayer([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Cmd, ref short Id, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// key is an in-only short; name1, name2, nameValue and Value are required by-reference
        /// BSTRs, and the result is a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809758)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string IntSyswin([System.Runtime.InteropServices.InAttribute()] short key, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string name1, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string name2, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string nameValue, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// CounterIn1, CounterIn2 and CounterIn3 share this signature at consecutive DispIds: Ind
        /// in, Srv by reference, BSTR result.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809768)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string CounterIn1([System.Runtime.InteropServices.InAttribute()] short Ind, ref short Srv);
        
        /// <summary>
        /// Same signature as CounterIn1 at the next DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809769)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string CounterIn2([System.Runtime.InteropServices.InAttribute()] short Ind, ref short Srv);
        
        /// <summary>
        /// Same signature as CounterIn1 and CounterIn2.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809770)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string CounterIn3([System.Runtime.InteropServices.InAttribute()] short Ind, ref short Srv);
        
        /// <summary>
        /// Same arguments as the CounterIn methods but no result, leaving Srv as the only output.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809771)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadCounter([System.Runtime.InteropServices.InAttribute()] short Ind, ref short Srv);
        
        /// <summary>
        /// No arguments and a BSTR result converted to a managed string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809772)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string ObjVersion();
        
        /// <summary>
        /// NumReg sits between Address and Ind, shifting Ind and Srv one place right compared with
        /// DT; Value defaults to an empty string when omitted, while Code is optional with no
        /// stated default.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809787)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int DTHP([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, ref short NumReg, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address is an in-only short, Ind and Srv by reference, and the result is returned as a
        /// Flag value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809788)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        Flag HP_ReadIO([System.Runtime.InteropServices.InAttribute()] short Address, ref short Ind, ref short Srv);
        
        /// <summary>
        /// Registry is in-only; Root, key, Section and nameValue are required by-reference BSTRs,
        /// and Value, when omitted, defaults to an asterisk.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809798)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string XML([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Registry, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Root, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string key, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Section, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string nameValue, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("*")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Buffer is an in-only int and the result a 32-bit float, with the same precision limit as
        /// TaskTime.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809817)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        float BufferCount([System.Runtime.InteropServices.InAttribute()] int Buffer, ref short Ind, ref short Srv);
        
        /// <summary>
        /// Pause uses a C# default value, which emits optional metadata, so omitting it passes 10.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809819)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CallFilter([System.Runtime.InteropServices.InAttribute()] int Pause = 10);
        
        /// <summary>
        /// Index is in-only; Ind and Srv by reference and Pwr optional.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809830)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadDaikinMode([System.Runtime.InteropServices.InAttribute()] short Index, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Command is an in-only int; Value is a by-reference BSTR, and Ind and Srv are by
        /// reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809841)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HP_ReadConfiguration([System.Runtime.InteropServices.InAttribute()] int Command, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, ref short Ind, ref short Srv);
        
        /// <summary>
        /// HP_ReadConfiguration's list plus a required by-reference Pwr.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809842)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HP_WriteConfiguration([System.Runtime.InteropServices.InAttribute()] int Command, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// DayWeek is in-only; Master, Node, Ind and Srv are by-reference shorts.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809843)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HP_ReadChrono([System.Runtime.InteropServices.InAttribute()] short DayWeek, ref short Master, ref short Node, ref short Ind, ref short Srv);
        
        /// <summary>
        /// Fifteen arguments, none optional: Master in, then Node, Group, eight hour shorts in a
        /// row, DayWeek, Ind and Srv by reference, and Pwr; with so many shorts of one type, named
        /// arguments prevent silent swaps.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809844)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HP_WriteChrono([System.Runtime.InteropServices.InAttribute()] short Master, ref short Node, ref short Group, ref short Hour1, ref short Hour2, ref short Hour3, ref short Hour4, ref short Hour5, ref short Hour6, ref short Hour7, ref short Hour8, ref short DayWeek, ref short Ind, ref short Srv, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Num_Inp is in-only; MasterIO and SlaveIO are shorts and IS_Slave a COM boolean, all by
        /// reference, followed by Ind, Srv and a required Pwr.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809845)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ResetOneInputIO([System.Runtime.InteropServices.InAttribute()] short Num_Inp, ref short MasterIO, ref short SlaveIO, ref bool IS_Slave, ref short Ind, ref short Srv, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Mode is an in-only byte; Channel, Value, Delay1, Delay2, Ind and Srv are by-reference
        /// shorts; Attended is an optional COM boolean and Pwr defaults to an empty string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809856)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DMX_SetValue([System.Runtime.InteropServices.InAttribute()] byte Mode, ref short Channel, ref short Value, ref short Delay1, ref short Delay2, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] ref bool Attended, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Mode in as a byte, Channel, Ind and Srv by reference; DMX_ReadDefaultValue has the same
        /// shape.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809857)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DMX_ReadValue([System.Runtime.InteropServices.InAttribute()] byte Mode, ref short Channel, ref short Ind, ref short Srv);
        
        /// <summary>
        /// Same signature as DMX_ReadValue at the next DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809858)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DMX_ReadDefaultValue([System.Runtime.InteropServices.InAttribute()] byte Mode, ref short Channel, ref short Ind, ref short Srv);
        
        /// <summary>
        /// Value is a byte here, limited to 0 through 255, unlike the short Value of DMX_SetValue;
        /// Pwr defaults to an empty string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809859)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DMX_WriteDefaultValue([System.Runtime.InteropServices.InAttribute()] byte Mode, ref short Channel, ref byte Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is in-only and Srv by reference; Pwr defaults to an empty string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809860)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DMX_Reset([System.Runtime.InteropServices.InAttribute()] short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is an int here rather than a short; Data is a by-reference BSTR and Pwr defaults to
        /// an empty string. ReadValue has the identical list.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809871)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteValue([System.Runtime.InteropServices.InAttribute()] int XC_Code, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data, ref int Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same list as WriteValue; Data is by reference, so whatever the object stores there
        /// reaches the caller.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809872)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadValue([System.Runtime.InteropServices.InAttribute()] int XC_Code, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data, ref int Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes an in-only int and returns a Flag value, like HP_ReadIO.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809873)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        Flag WordDecode([System.Runtime.InteropServices.InAttribute()] int WordValue);
        
        /// <summary>
        /// Master defaults to 5 when omitted, while Pwr after it is optional with no stated
        /// default.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809884)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Enabled_Phone([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone, ref short Activity, ref int VAddress, ref short Svr, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(5)))] ref short Master, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is an int; MasterHP here is an optional COM boolean, whereas CheckPhone, ReadPhone
        /// and DeleteAllPhone take MasterHP as a short.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809885)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DeleteGsmLog([System.Runtime.InteropServices.InAttribute()] int Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr, [System.Runtime.InteropServices.OptionalAttribute()] ref bool MasterHP);
        
        /// <summary>
        /// NumLog defaults to 65535, which fits the int parameter but would not fit a short; Pwr
        /// defaults to an empty string and MasterHP is an optional boolean.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809886)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadGsmLog([System.Runtime.InteropServices.InAttribute()] int Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr, [System.Runtime.InteropServices.OptionalAttribute()] ref bool MasterHP, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(65535)] ref int NumLog);
        
        /// <summary>
        /// NPhone is in-only, Ind an int by reference, and MasterHP an optional short defaulting to
        /// 0.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809887)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CheckPhone([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone, ref int Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// Ind is in-only and MasterHP an optional short defaulting to 0.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809888)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadPhone([System.Runtime.InteropServices.InAttribute()] int Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// Same signature as ReadPhone at a later DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809889)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DeleteAllPhone([System.Runtime.InteropServices.InAttribute()] int Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// NameFile is in-only; MyMonth is an optional byte while MyYear and RootData are optional
        /// BSTRs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809890)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Log_Show([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string NameFile, [System.Runtime.InteropServices.OptionalAttribute()] ref byte MyMonth, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MyYear, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string RootData);
        
        /// <summary>
        /// Send_SMS's list with a by-reference Ind inserted before Srv, so positional calls cannot
        /// be copied between the two.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809898)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Send_SMS_HP([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string PhoneNumber, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, ref short Ind, ref short Srv, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes and returns an int, so the signature itself imposes no narrowing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809909)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int WordToInteger([System.Runtime.InteropServices.InAttribute()] int Valore);
        
        /// <summary>
        /// Same int-to-int signature as WordToInteger.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809910)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int IntegertoWord([System.Runtime.InteropServices.InAttribute()] int Value);
        
        /// <summary>
        /// TimeFrame is inserted between Activity and VAddress compared with Enabled_Phone, so
        /// positional arguments copied from that method shift by one; Master again defaults to 5.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809921)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Enabled_PhonePass([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone, ref short Activity, ref short TimeFrame, ref int VAddress, ref short Svr, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(5)))] ref short Master, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// NBand is in-only, Ind a by-reference int, and Pwr defaults to an empty string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809932)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Read_Band([System.Runtime.InteropServices.InAttribute()] short NBand, ref int Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same types in the same order as Set_Fasce.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809933)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_Band([System.Runtime.InteropServices.InAttribute()] short NBand, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StartHour, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StopHour, ref short Address, ref short Svr, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master is in-only; Line, Ballast, Value, Ind and Srv are by-reference shorts and Pwr
        /// defaults to an empty string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809944)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DALI_OnOff_Ballast([System.Runtime.InteropServices.InAttribute()] short Master, ref short Line, ref short Ballast, ref short Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same list as DALI_OnOff_Ballast with Group in place of Ballast.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809945)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DALI_OnOff_Group([System.Runtime.InteropServices.InAttribute()] short Master, ref short Line, ref short Group, ref short Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// level and Fade are bytes, each limited to 0 through 255; the other arguments follow
        /// DALI_OnOff_Ballast.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809946)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Ballast([System.Runtime.InteropServices.InAttribute()] short Master, ref short Line, ref short Ballast, ref byte level, ref byte Fade, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same list as DALI_Dimmer_Ballast with Group in place of Ballast.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809947)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Group([System.Runtime.InteropServices.InAttribute()] short Master, ref short Line, ref short Group, ref byte level, ref byte Fade, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// SceneL1 and SceneL2 are by-reference System.Array values, marshaled as SAFEARRAYs, so
        /// the object may return different arrays in their place.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809948)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DALI_Go_To_Scene([System.Runtime.InteropServices.InAttribute()] short Master, ref System.Array SceneL1, ref System.Array SceneL2, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is in-only and Srv by reference, with no result value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809949)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HP_ReadStatusDALI([System.Runtime.InteropServices.InAttribute()] short Ind, ref short Srv);
        
        /// <summary>
        /// Every argument is by reference and none is in-only; Cmd is an int here, unlike the short
        /// Cmd of SendFillPacked, and PacWrite is a COM boolean.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809968)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string FillPacket(ref short Master, ref short Node, ref bool PacWrite, ref int Cmd, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string subCmd);
        
        /// <summary>
        /// Master is in-only; Zone is a short and Value an int, both by reference, and Pwr defaults
        /// to an empty string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809979)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_Digital_AV([System.Runtime.InteropServices.InAttribute()] short Master, ref short Zone, ref int Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master in; Zone, Ind and Srv by reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809980)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Read_Digital_AV([System.Runtime.InteropServices.InAttribute()] short Master, ref short Zone, ref short Ind, ref short Srv);
        
        /// <summary>
        /// Adds a by-reference Command short between Zone and the int Value of Set_Digital_AV.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809981)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_Analog_AV([System.Runtime.InteropServices.InAttribute()] short Master, ref short Zone, ref short Command, ref int Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master in; Zone, Command, Ind and Srv by reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809982)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Read_Analog_AV([System.Runtime.InteropServices.InAttribute()] short Master, ref short Zone, ref short Command, ref short Ind, ref short Srv);
        
        /// <summary>
        /// Master in; Scenery, Ind and Srv by reference and Pwr defaults to an empty string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809983)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_Scenery_AV([System.Runtime.InteropServices.InAttribute()] short Master, ref short Scenery, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// IR_Command is a by-reference System.Array, marshaled as a SAFEARRAY the object may
        /// replace.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809984)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void IR_Command_AV([System.Runtime.InteropServices.InAttribute()] short Master, ref System.Array IR_Command, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master in; Ind and Srv by reference and Pwr defaults to an empty string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809995)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Reset_AV([System.Runtime.InteropServices.InAttribute()] short Master, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes a short CPU_Address and returns an int, with Master, Node and Srv as by-reference
        /// shorts.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610810011)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int VirtualCpu_Address([System.Runtime.InteropServices.InAttribute()] short CPU_Address, ref short Master, ref short Node, ref short Srv);
        
        /// <summary>
        /// Value is passed by value yet optional, defaulting to an empty string; Code is an
        /// optional by-reference BSTR, and the result is a COM boolean.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610810014)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool StandbySvr([System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Ind is in-only and Srv by reference, with no result value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610810025)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Status([System.Runtime.InteropServices.InAttribute()] short Ind, ref short Srv);
        
        /// <summary>
        /// Register is an in-only int; Bit is a byte and Value a COM boolean, both by reference;
        /// the result is an int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610810041)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int WriteBit([System.Runtime.InteropServices.InAttribute()] int Register, ref byte Bit, ref bool Value, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Cmd is a short and SendWrite a COM boolean, both by reference; Pwr has a non-empty
        /// default here, while most sibling methods default it to an empty string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610810055)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SendFillPacked([System.Runtime.InteropServices.InAttribute()] short Master, ref short Node, ref short Ind, ref short Srv, ref short Cmd, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string subCmd, ref bool SendWrite, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("pippo")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master in; Node, Ind and Srv by reference and Pwr defaults to an empty string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610810066)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SendEnabled([System.Runtime.InteropServices.InAttribute()] short Master, ref short Node, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Address is in-only; Subject and Msg are required by-reference BSTRs; Attachment defaults
        /// to an empty string and Pwr after it is optional with no stated default.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610810084)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Service_Email([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Subject, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Attachment, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master in; NBand, Ind and Srv by reference and Pwr defaults to an empty string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610810095)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Read_BandPhonePass([System.Runtime.InteropServices.InAttribute()] short Master, ref short NBand, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Start and stop times travel as four separate by-reference BSTRs, hour and minute each,
        /// between NBand and Ind; Pwr defaults to an empty string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610810096)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_BandPhonePass([System.Runtime.InteropServices.InAttribute()] short Master, ref short NBand, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StartHour, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StartMinute, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StopHour, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StopMinute, ref short Ind, ref short Srv, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    }
}
