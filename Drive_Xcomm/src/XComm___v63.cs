/*
 * Declares a hidden COM interface through which managed code calls into a COM object; there is no
 * managed body behind any member, because each one is marked InternalCall with a runtime code
 * type, so the CLR forwards the call through the object's interface pointer. A caller gets the COM
 * object, casts it to this interface, which makes the runtime ask the object for this interface's
 * GUID, and then invokes members. Arguments cross as COM types: strings as BSTR, bools as
 * VARIANT_BOOL and object results as VARIANT. Most members take their first argument by value and
 * the rest by reference, so results come back both as return values and in the caller's own
 * variables, which the COM side may overwrite. A failed HRESULT from any member surfaces as an
 * exception, and the order of declarations fixes each member's vtable slot.
 */
namespace Drive_Xcomm
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// The GUID is the interface identifier requested when a reference is cast to this type; if the
    /// COM object does not answer to it, the cast throws InvalidCastException. ComImport with no
    /// InterfaceType attribute makes the interface dual, so early-bound calls go by vtable slot in
    /// declaration order while late-bound callers use the DispId values. Inserting, removing or
    /// reordering members shifts the slot of every later member, so a call would reach the wrong
    /// implementation. FHidden only hides the interface from type-library browsers and does not
    /// change how calls are made.
    /// </summary>
    [Guid("E21EC435-E49F-40AE-AC7E-8F7BEA90591A")]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ComImport()]
    public interface XComm___v63
    {
        
        /// <summary>
        /// DisabledServer is a COM property, and both accessors carry the property's own DispId,
        /// which is how a property-get and property-put pair are matched under IDispatch. The value
        /// crosses as VARIANT_BOOL, so the COM side sees true as -1 and false as 0.
        /// </summary>
        [DispId(1745027072)]
        bool DisabledServer
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1745027072)]
            get;
            // [param: In] targets the setter's implicit value parameter, so the new value is
            // marshaled only toward the COM object and nothing is copied back.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            [DispId(1745027072)]
            set;
        }
        
        /// <summary>
        /// NCard goes by value, while Activity, VAddress and Svr go by reference. They must
        /// therefore be variables, not constants or expressions, of exactly short, int and short.
        /// Pwr and Delay are optional. If a C# caller drops the ref keyword, which the compiler
        /// allows on COM-imported calls, it passes a temporary, and anything the COM side writes
        /// into it is lost.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809350)]
        void Enabled_Card([In()] int NCard, [In()] [Out()] ref short Activity, [In()] [Out()] ref int VAddress, [In()] [Out()] ref short Svr, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In()] [Out()] [Optional()] ref short Delay);
        
        /// <summary>
        /// VAddress is an int passed by value here, so values above 32767 fit without narrowing,
        /// unlike the short VAddress of ReadNumTransAux. Svr comes back through the caller's
        /// variable. Pwr, when given, is sent as a BSTR and may be rewritten.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809351)]
        void ReadCard([In()] int VAddress, [In()] [Out()] ref short Svr, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes no arguments and reports only a bool converted from VARIANT_BOOL. If the COM side
        /// returns a failing HRESULT, the caller gets a COMException rather than false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809352)]
        bool ConnectSRV();
        
        /// <summary>
        /// Same shape as ConnectSRV: a parameterless call returning a bool. The two differ only in
        /// DispId and vtable slot, so swapping their declarations would make each name invoke the
        /// other's implementation.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809353)]
        bool ConnectWS();
        
        /// <summary>
        /// PhoneNumber goes in by value, so the caller's string is never touched. Msg, Srv and Pwr
        /// are in/out, so after the call they hold whatever the COM side wrote back, which may
        /// differ from what was sent. A null string crosses as a null BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809359)]
        void Send_SMS([In()] [MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Shares Send_SMS's parameter layout, with Address in the first slot. Because Msg and Pwr
        /// are ref, a caller that reuses one message variable across Send_SMS, Send_E_Mail and
        /// Send_Fax may find it changed between calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809360)]
        void Send_E_Mail([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Uses the same four-argument layout again. Srv is a short here, matching Send_SMS and
        /// Send_E_Mail but not the int Srv of ReadLogCard and DeleteAllMemoryAux.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809361)]
        void Send_Fax([In()] [MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// UnmanagedType.Struct on an object return means the result is marshaled from a VARIANT,
        /// so its runtime type depends on what the COM side stores. A VT_I2 result arrives as a
        /// boxed short and a VT_BSTR as a string, so callers must test or convert it. Voice is
        /// optional and in/out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809367)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object LocalVoice([In()] [MarshalAs(UnmanagedType.BStr)] string Msg, [In()] [Out()] [Optional()] ref short Voice);
        
        /// <summary>
        /// Has the same signature and VARIANT return as LocalVoice. A VT_EMPTY result comes back as
        /// null, so the returned object needs a null check before it is unboxed or cast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809368)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object VoiceOnTheNet([In()] [MarshalAs(UnmanagedType.BStr)] string Msg, [In()] [Out()] [Optional()] ref short Voice);
        
        /// <summary>
        /// IP goes by value, while Port, Msg and Srv go by reference. Port must be an int variable
        /// and may hold a different number after the call. The VARIANT result follows the same
        /// conversion rules as LocalVoice.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809375)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object WriteSocket([In()] [MarshalAs(UnmanagedType.BStr)] string IP, [In()] [Out()] ref int Port, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] [Optional()] ref short Srv);
        
        /// <summary>
        /// Takes one BSTR by value and returns a BSTR. It has no Srv, Ind or Pwr argument, so
        /// everything it reports comes through the returned string or an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809382)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SendPassword([In()] [MarshalAs(UnmanagedType.BStr)] string Pass);
        
        /// <summary>
        /// VAddress is a short here, so an int address used with ReadCard or ReadLogCard must be
        /// narrowed first. Under unchecked arithmetic, 40000 cast to short becomes 40000 - 65536 =
        /// -25536; under checked arithmetic the cast throws OverflowException.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809389)]
        void ReadNumTransAux([In()] short VAddress, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Srv is an int here rather than the short used in most members. Because a ref argument's
        /// type must match exactly, a short variable cannot be passed; the caller has to declare an
        /// int or the call will not compile.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809390)]
        void ReadLogCard([In()] int VAddress, [In()] [Out()] ref int Srv);
        
        /// <summary>
        /// Like ReadLogCard, it takes VAddress as an int by value and Srv as an int by reference.
        /// Pwr is required here, not optional, so each call must supply a string variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809391)]
        void DeleteAllMemoryAux([In()] int VAddress, [In()] [Out()] ref int Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Parameterless and returns a short. The result has the same type as the short Ind and Srv
        /// arguments elsewhere, so it can be passed to them without a cast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809399)]
        short MaxSrv();
        
        /// <summary>
        /// Same shape as MaxSrv. The short result can feed the short Ind argument of PlcType
        /// directly.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809400)]
        short MaxPlc();
        
        /// <summary>
        /// Returns an int while taking a short Ind by value. Srv is written back after the call, so
        /// it must be a writable short variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809401)]
        int PlcType([In()] short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Address, a string, goes by value, and Ind and Srv are required refs. ShortDt, Value and
        /// Code are optional refs, with ShortDt crossing as VARIANT_BOOL. The int result and any
        /// text written into Value or Code are separate outputs, so a caller may need to check
        /// both.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809402)]
        int DT([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] ref bool ShortDt, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address is a short here, not a string as in DT. The result is a BSTR converted to a
        /// managed string, and Value and Code are optional in/out strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809403)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK0([In()] short Address, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Uses the minimal layout of a string Address by value, then Ind and Srv by reference,
        /// returning a bool. PLC_OUT, MX and EV share these three parameters, and EV differs by
        /// returning an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809406)]
        bool PLC_IN([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Has the same signature as PLC_IN, so only the DispId and vtable position tell the two
        /// apart.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809407)]
        bool PLC_OUT([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Extends the PLC_IN layout with optional in/out Value and Code strings. The same
        /// five-parameter layout recurs in MY, WL and WY, and also in SV, which returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809410)]
        bool WR([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Takes the same arguments as WR but returns an int instead of a bool, so code moved
        /// between the two must change how it reads the result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809411)]
        int SV([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Returns an int using the three-argument PLC_IN layout. It has no Value or Code
        /// parameter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809412)]
        int EV([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Like WK0 but without Srv: a short Address by value, then optional Value and Code, with a
        /// BSTR result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809413)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK1([In()] short Address, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Uses the same three-argument, bool-returning layout as PLC_IN.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809414)]
        bool MX([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Uses the same five-argument layout as WR, with Value and Code optional and both
        /// rewritable by the COM side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809415)]
        bool MY([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Takes Address as a short by value rather than a string. Ind and Srv are refs, and the
        /// result is a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809416)]
        bool IH([In()] short Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Short-address counterpart of the WR layout: a short Address, then Ind, Srv and optional
        /// Value and Code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809417)]
        bool OH([In()] short Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Uses the same layout as WR and MY, so a string address is expected here rather than the
        /// short one of OH.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809420)]
        bool WL([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Takes the same parameters as DT, including the optional VARIANT_BOOL ShortDt, and
        /// returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809421)]
        int LDT([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] ref bool ShortDt, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Takes Ind by value as its only short input, Srv by ref and optional Value and Code, and
        /// returns a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809422)]
        bool K0([In()] short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Like K0 without Srv: a short Ind by value and two optional in/out strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809423)]
        bool K1([In()] short Ind, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Point goes by value, and Value and Code are optional in/out strings. The result comes
        /// back as a BSTR, so one call can yield three strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809439)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DataPoint([In()] [MarshalAs(UnmanagedType.BStr)] string Point, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Passes one BSTR in by value and returns one BSTR. There are no ref arguments, so nothing
        /// in the caller's variables changes.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809455)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string Send_Log([In()] [MarshalAs(UnmanagedType.BStr)] string Msg);
        
        /// <summary>
        /// Parameterless and returns a short, the same shape as MaxSrv and MaxPlc. The result can
        /// be passed straight to EnergyData's short Ind.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809463)]
        short MaxEny();
        
        /// <summary>
        /// Takes a short Ind by value and Srv by reference, and returns a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809472)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EnergyData([In()] short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Value comes first here and goes by value, while Ind and Srv follow as refs and Code is
        /// optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809473)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string AuxEnergy([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Returns a short from a short Address. VirtualAddress takes a short CPU_Address, so this
        /// result can be handed to it without a cast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809474)]
        short CPU_Address([In()] short Address, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Num_card goes by value as a string. level, Data and Ora are required in/out strings, and
        /// XData1 and XData2 are optional ones, so up to five string variables can change after the
        /// call. The result is a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809482)]
        short Local_card([In()] [MarshalAs(UnmanagedType.BStr)] string Num_card, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string level, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Data, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Ora, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string XData1, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string XData2);
        
        /// <summary>
        /// Num_Fascia goes by value. Inizio and Fine are in/out strings, Address and Svr are in/out
        /// shorts, and Pwr is optional. Set_Band has the same layout.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809483)]
        void Set_Fasce([In()] short Num_Fascia, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Fine, [In()] [Out()] ref short Address, [In()] [Out()] ref short Svr, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Code is an int by value, Srv is a required ref and Data is an optional in/out string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809491)]
        void Busy([In()] int Code, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Data);
        
        /// <summary>
        /// NameFile goes by value and Srv is optional, so a call can be made with just a file name,
        /// and the caller's string is never rewritten.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809492)]
        void FrameCapture([In()] [MarshalAs(UnmanagedType.BStr)] string NameFile, [In()] [Out()] [Optional()] ref short Srv);
        
        /// <summary>
        /// TimeRecorder is a short by value. NameFile is in/out here, unlike in FrameCapture, so
        /// the caller's file-name variable may come back changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809493)]
        void VideoCapture([In()] short TimeRecorder, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In()] [Out()] [Optional()] ref short Srv);
        
        /// <summary>
        /// Takes a single short by value plus an optional Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809494)]
        void SetUpperLimit([In()] short Value, [In()] [Out()] [Optional()] ref short Srv);
        
        /// <summary>
        /// Same shape as SetUpperLimit. A caller setting both issues two separate COM calls, and
        /// nothing in the interface ties them together or orders them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809495)]
        void SetLowerLimit([In()] short Value, [In()] [Out()] [Optional()] ref short Srv);
        
        /// <summary>
        /// Destination is an int by value. NameFile is in/out and Srv is optional, as in
        /// VideoCapture.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809496)]
        void MyVideo([In()] int Destination, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In()] [Out()] [Optional()] ref short Srv);
        
        /// <summary>
        /// Takes a short and returns an int. The result type matches the int VAddress taken by
        /// ReadCard, ReadLogCard and DeleteAllMemoryAux.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809502)]
        int VirtualAddress([In()] short CPU_Address, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Returns a 32-bit float. Process goes in as an int by value, and Srv is read back by
        /// reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809507)]
        float TaskTime([In()] int Process, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Takes a Command string and returns a BSTR, with no ref arguments. SysCnfAux and
        /// SysCnfPlc add an optional in/out Value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809508)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnf([In()] [MarshalAs(UnmanagedType.BStr)] string Command);
        
        /// <summary>
        /// Takes a short Address by value and Ind and Srv by ref, and returns a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809521)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MSV([In()] short Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Takes MSV's arguments plus optional Value and Code strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809522)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MEV([In()] short Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Ind goes by value here, and Pwr is a required ref string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809530)]
        void ResetInput([In()] short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// ValueLed is the only by-value argument. ValueBuzzer, Ind, Srv and Pwr are refs, and Pwr
        /// is required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809538)]
        void SetLedPRX([In()] short ValueLed, [In()] [Out()] ref short ValueBuzzer, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Num_Inp goes by value, while Ind, Srv and a required Pwr go by ref. ResetOneInputIO
        /// extends this with MasterIO, SlaveIO and IS_Slave.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809546)]
        void ResetOneInput([In()] short Num_Inp, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Value is a string by value. TimeOFF, Ind and Srv are short refs, and Pwr is optional.
        /// WriteDSPBackLight has the same layout.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809554)]
        void WriteDSPBuzzer([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] ref short TimeOFF, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same layout as WriteDSPBuzzer, so the two are told apart only by DispId and slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809555)]
        void WriteDSPBackLight([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] ref short TimeOFF, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Msg goes by value, followed by eight short refs in a fixed order: Num_Line, LineMode,
        /// BuzzMode, BuzzTime, LedMode, LedTime, Ind and Srv. Because all eight are short, the
        /// compiler cannot catch two swapped arguments, and named arguments such as LineMode: ref
        /// mode make the order explicit.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809556)]
        void DSPWriteMsg([In()] [MarshalAs(UnmanagedType.BStr)] string Msg, [In()] [Out()] ref short Num_Line, [In()] [Out()] ref short LineMode, [In()] [Out()] ref short BuzzMode, [In()] [Out()] ref short BuzzTime, [In()] [Out()] ref short LedMode, [In()] [Out()] ref short LedTime, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// MsgL1 goes by value while MsgL2 and MsgL3 are in/out, so only the first line's text is
        /// certain to stay unchanged in the caller. The trailing shorts follow DSPWriteMsg's order
        /// without Num_Line.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809557)]
        void DSPWrite3Msg([In()] [MarshalAs(UnmanagedType.BStr)] string MsgL1, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In()] [Out()] ref short LineMode, [In()] [Out()] ref short BuzzMode, [In()] [Out()] ref short BuzzTime, [In()] [Out()] ref short LedMode, [In()] [Out()] ref short LedTime, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Adds MsgL4 as another in/out string before the same LineMode-to-Srv sequence as
        /// DSPWrite3Msg.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809558)]
        void DSPWrite4Msg([In()] [MarshalAs(UnmanagedType.BStr)] string MsgL1, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In()] [Out()] ref short LineMode, [In()] [Out()] ref short BuzzMode, [In()] [Out()] ref short BuzzTime, [In()] [Out()] ref short LedMode, [In()] [Out()] ref short LedTime, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes Ind by value, Srv by ref and an optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809559)]
        void ReadDisplay([In()] short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes Button by value, then Ind, Srv and an optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809567)]
        void ResetButtonDSP([In()] short Button, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes Command by value and an optional in/out Value, and returns a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809584)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfAux([In()] [MarshalAs(UnmanagedType.BStr)] string Command, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Has the same signature as SysCnfAux, so only the DispId and slot separate them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809585)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfPlc([In()] [MarshalAs(UnmanagedType.BStr)] string Command, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Takes one string and returns nothing. The caller learns nothing back except an exception
        /// if the COM side fails the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809586)]
        void ProcessName([In()] [MarshalAs(UnmanagedType.BStr)] string Name);
        
        /// <summary>
        /// WordOut is passed by reference as the first argument, unlike most members, whose first
        /// argument goes by value. The caller's string may therefore be replaced.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809594)]
        void SetAllOutput([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Code is an int by value. Value and Pwr are both optional in/out strings, with Value
        /// coming before Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809595)]
        void SubCode([In()] int Code, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Value is a short by value, followed by Ind, Srv and an optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809596)]
        void ReadLogCassaforte([In()] short Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// CodeImp goes by value. CardNum and the optional Data1 and Data2 are int refs, level and
        /// Timeframes are short refs, and FlagControl, DateScad and HourScad are string refs. The
        /// BSTR result is separate from all of these.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809618)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WriteCard([In()] int CodeImp, [In()] [Out()] ref int CardNum, [In()] [Out()] ref short level, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In()] [Out()] ref short Timeframes, [In()] [Out()] [Optional()] ref int Data1, [In()] [Out()] [Optional()] ref int Data2);
        
        /// <summary>
        /// CodeA, LivA, Ind and Srv are required and come first. The optional Pwr sits between them
        /// and the optional CodeB and LivB, so a caller passing CodeB positionally must also supply
        /// Pwr or use named arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809627)]
        void WriteValidCode([In()] int CodeA, [In()] [Out()] ref short LivA, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In()] [Out()] [Optional()] ref int CodeB, [In()] [Out()] [Optional()] ref short LivB);
        
        /// <summary>
        /// Address goes by value, and value1, value2, Ind and Srv are required. Code and value3
        /// through Value8 are optional. Up to nine string variables can be rewritten, and the BSTR
        /// result is a tenth string output.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809638)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MDT([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string value1, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string value2, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string value3, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value4, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value5, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value6, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value7, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value8);
        
        /// <summary>
        /// Value is an int by value here, followed by Ind, Srv and an optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809647)]
        void SetOutPrx([In()] int Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Uses the same five-argument layout as WR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809662)]
        bool WY([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Takes one string and returns a byte in the range 0 to 255, with no ref arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809671)]
        byte ByteDecode([In()] [MarshalAs(UnmanagedType.BStr)] string CodeByte);
        
        /// <summary>
        /// Takes a Value string by value, Ind and Srv as refs and an optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809680)]
        void CommandScene([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes Ind by value and Srv by ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809681)]
        void ReadDimmer([In()] short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Register goes by value. Value is a short ref, so it must be a variable and may change.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809682)]
        void WriteDimmer([In()] short Register, [In()] [Out()] ref short Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes no arguments and returns nothing, so a failure can only surface as an exception
        /// from a failed HRESULT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809691)]
        void StartServer();
        
        /// <summary>
        /// Same empty shape as StartServer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809692)]
        void StartWorkstation();
        
        /// <summary>
        /// myName goes by value. ISActive is a ref bool marshaled as VARIANT_BOOL, which gives a
        /// second output beside the int result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809693)]
        int SerchApp([In()] [MarshalAs(UnmanagedType.BStr)] string myName, [In()] [Out()] ref bool ISActive);
        
        /// <summary>
        /// lForm is marshaled as an IDispatch pointer, so the object passed must support IDispatch.
        /// Because it is passed by ref, the caller's variable may be replaced.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809719)]
        void LockMouse([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object lForm);
        
        /// <summary>
        /// Takes no arguments and does not receive the object given to LockMouse, so nothing in the
        /// interface ties the two calls together.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809720)]
        void UnlockMouse();
        
        /// <summary>
        /// Flag is a short by value here, not the Flag type returned by HP_ReadIO. Srv is a ref,
        /// and Value is an optional in/out string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809737)]
        bool Ext_Process_Flag([In()] short Flag, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Takes a Value string by value, then Ind, Srv and an optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809746)]
        void WriteEnabledCnfDSP([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Code is a string by value here, while in Busy and SubCode it is an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809747)]
        void WriteDSPSetting([In()] [MarshalAs(UnmanagedType.BStr)] string Code, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Cmd goes by value, Id and Srv are short refs, and Value is an optional string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809756)]
        void MultimediaPlayer([In()] [MarshalAs(UnmanagedType.BStr)] string Cmd, [In()] [Out()] ref short Id, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// key goes by value. name1, name2, nameValue and Value are required in/out strings, and
        /// with the BSTR result that makes five string outputs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809758)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IntSyswin([In()] short key, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string name1, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string name2, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Takes Ind by value and Srv by ref, and returns a BSTR. CounterIn2 and CounterIn3 share
        /// this signature.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809768)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn1([In()] short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Same signature as CounterIn1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809769)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn2([In()] short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Same signature as CounterIn1 and CounterIn2.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809770)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn3([In()] short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Takes the same arguments as the CounterIn members but returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809771)]
        void ReadCounter([In()] short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Parameterless and returns a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809772)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ObjVersion();
        
        /// <summary>
        /// Adds a NumReg short ref before Ind. Value has a declared default, which the C# compiler
        /// copies into each call site that omits it, so changing the default has no effect on
        /// callers already compiled.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809787)]
        int DTHP([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short NumReg, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Takes a short Address by value and Ind and Srv as refs, and returns a Flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809788)]
        Flag HP_ReadIO([In()] short Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Registry goes by value, and Root, key, Section and nameValue are required in/out
        /// strings. Value is optional with a declared default of "*", so a call that omits it sends
        /// a one-character asterisk string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809798)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string XML([In()] [MarshalAs(UnmanagedType.BStr)] string Registry, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Root, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string key, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Section, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In()] [Out()] [Optional()] [DefaultParameterValue("*")] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Takes an int Buffer by value and Ind and Srv by ref, and returns a float.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809817)]
        float BufferCount([In()] int Buffer, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Pause uses a C# default of 10, so CallFilter() compiles as CallFilter(10). It is the
        /// only argument and goes by value, so nothing is written back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809819)]
        void CallFilter([In()] int Pause = 10);
        
        /// <summary>
        /// Index is a short by value and is distinct from the ref Ind that follows. Pwr is
        /// optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809830)]
        void ReadDaikinMode([In()] short Index, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Command is an int by value. Value is a required in/out string, followed by Ind and Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809841)]
        void HP_ReadConfiguration([In()] int Command, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Same as HP_ReadConfiguration plus a required Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809842)]
        void HP_WriteConfiguration([In()] int Command, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// DayWeek goes by value, and Master, Node, Ind and Srv are short refs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809843)]
        void HP_ReadChrono([In()] short DayWeek, [In()] [Out()] ref short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Master goes by value, followed by thirteen short refs (Node, Group, Hour1 to Hour8,
        /// DayWeek, Ind and Srv) and a required Pwr. With so many same-typed arguments, named
        /// arguments keep Hour values from shifting into the wrong slot. DayWeek is a ref here but
        /// by value in HP_ReadChrono.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809844)]
        void HP_WriteChrono([In()] short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref short Group, [In()] [Out()] ref short Hour1, [In()] [Out()] ref short Hour2, [In()] [Out()] ref short Hour3, [In()] [Out()] ref short Hour4, [In()] [Out()] ref short Hour5, [In()] [Out()] ref short Hour6, [In()] [Out()] ref short Hour7, [In()] [Out()] ref short Hour8, [In()] [Out()] ref short DayWeek, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// IS_Slave is a ref bool crossing as VARIANT_BOOL, MasterIO and SlaveIO are short refs,
        /// and Pwr is required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809845)]
        void ResetOneInputIO([In()] short Num_Inp, [In()] [Out()] ref short MasterIO, [In()] [Out()] ref short SlaveIO, [In()] [Out()] ref bool IS_Slave, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Mode is a byte by value, so only values 0 to 255 fit. Attended and Pwr are optional, and
        /// Pwr carries a declared default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809856)]
        void DMX_SetValue([In()] byte Mode, [In()] [Out()] ref short Channel, [In()] [Out()] ref short Value, [In()] [Out()] ref short Delay1, [In()] [Out()] ref short Delay2, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] ref bool Attended, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes a byte Mode by value and Channel, Ind and Srv as refs. DMX_ReadDefaultValue shares
        /// this signature.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809857)]
        void DMX_ReadValue([In()] byte Mode, [In()] [Out()] ref short Channel, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Same signature as DMX_ReadValue.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809858)]
        void DMX_ReadDefaultValue([In()] byte Mode, [In()] [Out()] ref short Channel, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Value is a ref byte here, unlike the ref short Value of DMX_SetValue, so the caller
        /// needs a byte variable. An unchecked cast of 300 gives 300 - 256 = 44, and a checked cast
        /// throws.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809859)]
        void DMX_WriteDefaultValue([In()] byte Mode, [In()] [Out()] ref short Channel, [In()] [Out()] ref byte Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes Ind by value, Srv by ref and an optional Pwr with a declared default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809860)]
        void DMX_Reset([In()] short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is an int ref here, not a short, and Data is a required in/out string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809871)]
        void WriteValue([In()] int XC_Code, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Data, [In()] [Out()] ref int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Has the same signature as WriteValue, including a defaulted Pwr, so the two differ only
        /// by DispId and slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809872)]
        void ReadValue([In()] int XC_Code, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Data, [In()] [Out()] ref int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes an int by value and returns a Flag, the same type as HP_ReadIO's result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809873)]
        Flag WordDecode([In()] int WordValue);
        
        /// <summary>
        /// Master is optional with a declared default of 5 as a short, so a caller that omits it
        /// sends 5. That value is fixed into the caller at compile time.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809884)]
        void Enabled_Phone([In()] [MarshalAs(UnmanagedType.BStr)] string NPhone, [In()] [Out()] ref short Activity, [In()] [Out()] ref int VAddress, [In()] [Out()] ref short Svr, [In()] [Out()] [Optional()] [DefaultParameterValue(((short)(5)))] ref short Master, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is an int by value. Pwr has a declared default, and MasterHP is an optional ref
        /// bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809885)]
        void DeleteGsmLog([In()] int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In()] [Out()] [Optional()] ref bool MasterHP);
        
        /// <summary>
        /// Adds NumLog, an optional int ref with a declared default of 65535. Omitting it sends
        /// 65535, which is above short.MaxValue (32767), so the int type is needed to hold it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809886)]
        void ReadGsmLog([In()] int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In()] [Out()] [Optional()] ref bool MasterHP, [In()] [Out()] [Optional()] [DefaultParameterValue(65535)] ref int NumLog);
        
        /// <summary>
        /// Ind is an int ref here. MasterHP is an optional short with a declared default of 0,
        /// while in DeleteGsmLog and ReadGsmLog MasterHP is a bool, so the same name needs
        /// different variable types.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809887)]
        void CheckPhone([In()] [MarshalAs(UnmanagedType.BStr)] string NPhone, [In()] [Out()] ref int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// Takes an int Ind by value and Srv by ref. MasterHP is an optional short with a default
        /// of 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809888)]
        void ReadPhone([In()] int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// Same signature as ReadPhone.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809889)]
        void DeleteAllPhone([In()] int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// NameFile goes by value. MyMonth is an optional ref byte, and MyYear and RootData are
        /// optional in/out strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809890)]
        void Log_Show([In()] [MarshalAs(UnmanagedType.BStr)] string NameFile, [In()] [Out()] [Optional()] ref byte MyMonth, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string MyYear, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string RootData);
        
        /// <summary>
        /// Uses Send_SMS's layout with an extra Ind ref before Srv. A call copied from Send_SMS
        /// without adding Ind supplies only four of the five required arguments and does not
        /// compile.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809898)]
        void Send_SMS_HP([In()] [MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes an int and returns an int, by value, with no Srv or Ind.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809909)]
        int WordToInteger([In()] int Valore);
        
        /// <summary>
        /// Same int-to-int shape as WordToInteger.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809910)]
        int IntegertoWord([In()] int Value);
        
        /// <summary>
        /// Uses Enabled_Phone's layout with TimeFrame added after Activity. Master again defaults
        /// to 5.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809921)]
        void Enabled_PhonePass([In()] [MarshalAs(UnmanagedType.BStr)] string NPhone, [In()] [Out()] ref short Activity, [In()] [Out()] ref short TimeFrame, [In()] [Out()] ref int VAddress, [In()] [Out()] ref short Svr, [In()] [Out()] [Optional()] [DefaultParameterValue(((short)(5)))] ref short Master, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// NBand is a short by value, Ind is an int ref here, and Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809932)]
        void Read_Band([In()] short NBand, [In()] [Out()] ref int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same layout as Set_Fasce.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809933)]
        void Set_Band([In()] short NBand, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In()] [Out()] ref short Address, [In()] [Out()] ref short Svr, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master goes by value. Line, Ballast, Value, Ind and Srv are short refs, and Pwr is
        /// optional with a default. DALI_OnOff_Group differs only in having Group in place of
        /// Ballast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809944)]
        void DALI_OnOff_Ballast([In()] short Master, [In()] [Out()] ref short Line, [In()] [Out()] ref short Ballast, [In()] [Out()] ref short Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same shape as DALI_OnOff_Ballast, so a Ballast variable passed here lands in the Group
        /// slot with no compiler check.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809945)]
        void DALI_OnOff_Group([In()] short Master, [In()] [Out()] ref short Line, [In()] [Out()] ref short Group, [In()] [Out()] ref short Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// level and Fade are byte refs, which limits each to 0 to 255.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809946)]
        void DALI_Dimmer_Ballast([In()] short Master, [In()] [Out()] ref short Line, [In()] [Out()] ref short Ballast, [In()] [Out()] ref byte level, [In()] [Out()] ref byte Fade, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same as DALI_Dimmer_Ballast with Group in place of Ballast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809947)]
        void DALI_Dimmer_Group([In()] short Master, [In()] [Out()] ref short Line, [In()] [Out()] ref short Group, [In()] [Out()] ref byte level, [In()] [Out()] ref byte Fade, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// SceneL1 and SceneL2 are System.Array values passed by ref, so the callee may hand back
        /// different arrays. The signature does not fix their element type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809948)]
        void DALI_Go_To_Scene([In()] short Master, [In()] [Out()] ref Array SceneL1, [In()] [Out()] ref Array SceneL2, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes Ind by value and Srv by ref, and returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809949)]
        void HP_ReadStatusDALI([In()] short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Every parameter goes by ref, including Master, and the result is a BSTR. PacWrite
        /// crosses as VARIANT_BOOL and Cmd as an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809968)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FillPacket([In()] [Out()] ref short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref bool PacWrite, [In()] [Out()] ref int Cmd, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string subCmd);
        
        /// <summary>
        /// Value is an int ref. Read_Digital_AV shares Master and Zone but has no Value or Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809979)]
        void Set_Digital_AV([In()] short Master, [In()] [Out()] ref short Zone, [In()] [Out()] ref int Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes Master by value, then Zone, Ind and Srv as short refs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809980)]
        void Read_Digital_AV([In()] short Master, [In()] [Out()] ref short Zone, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Command is a short ref and Value an int ref, followed by Ind, Srv and an optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809981)]
        void Set_Analog_AV([In()] short Master, [In()] [Out()] ref short Zone, [In()] [Out()] ref short Command, [In()] [Out()] ref int Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes Set_Analog_AV's parameters without Value and Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809982)]
        void Read_Analog_AV([In()] short Master, [In()] [Out()] ref short Zone, [In()] [Out()] ref short Command, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Scenery is a short ref between Master and Ind.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809983)]
        void Set_Scenery_AV([In()] short Master, [In()] [Out()] ref short Scenery, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// IR_Command is a System.Array passed by ref, like the scene arrays of DALI_Go_To_Scene.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809984)]
        void IR_Command_AV([In()] short Master, [In()] [Out()] ref Array IR_Command, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes Master by value, Ind and Srv as refs and an optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809995)]
        void Reset_AV([In()] short Master, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Like VirtualAddress, but with Master and Node refs between CPU_Address and Srv, and it
        /// returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610810011)]
        int VirtualCpu_Address([In()] short CPU_Address, [In()] [Out()] ref short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Value is optional yet passed by value, and it shares that pairing only with CallFilter's
        /// Pause; its declared default is used when it is omitted. Code is an optional ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610810014)]
        bool StandbySvr([In()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Takes Ind by value and Srv by ref, and returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610810025)]
        void Status([In()] short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Register is an int by value, Bit is a byte ref and Value is a bool ref marshaled as
        /// VARIANT_BOOL. The result is an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610810041)]
        int WriteBit([In()] int Register, [In()] [Out()] ref byte Bit, [In()] [Out()] ref bool Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Cmd is a short ref here, whereas FillPacket takes Cmd as an int ref, so one variable
        /// cannot serve both calls. SendWrite crosses as VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610810055)]
        void SendFillPacked([In()] short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] ref short Cmd, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In()] [Out()] ref bool SendWrite, [In()] [Out()] [Optional()] [DefaultParameterValue("pippo")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes Master by value, Node, Ind and Srv as refs and an optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610810066)]
        void SendEnabled([In()] short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Subject and Msg are required in/out strings. Attachment and Pwr are optional, and
        /// Attachment has a declared default, so passing Pwr positionally means supplying
        /// Attachment too.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610810084)]
        void Service_Email([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Subject, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Attachment, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Unlike Read_Band, NBand is a ref here, and Master comes first by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610810095)]
        void Read_BandPhonePass([In()] short Master, [In()] [Out()] ref short NBand, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// The start and stop times are split into four in/out strings (StartHour, StartMinute,
        /// StopHour and StopMinute), whereas Set_Band takes only StartHour and StopHour.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610810096)]
        void Set_BandPhonePass([In()] short Master, [In()] [Out()] ref short NBand, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
    }
}
