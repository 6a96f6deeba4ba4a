/*
 * Declares a COM automation interface so .NET code can call a native component through it. No
 * member has a managed body: the runtime generates each call and converts arguments and results on
 * the way in and out. Many members take a few by-value inputs and then by-reference parameters
 * such as Ind, Srv and Pwr. Those are copied in before the call and back out after it, so callers
 * must pass variables and should read them again once the call returns. Strings cross as BSTRs,
 * short and int are 16-bit and 32-bit integers, bool crosses as VARIANT_BOOL, and results marked
 * Struct come back as VARIANT-based objects.
 */
namespace Drive_Xcomm
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// ComImport marks the interface as defined outside managed code. The Guid is the interface
    /// identifier the runtime asks the COM object for when a reference is cast to this type; if the
    /// object does not support it, the cast throws InvalidCastException. With no InterfaceType
    /// attribute the interface is treated as dual, so members are called through vtable slots in
    /// declaration order and the DispId values are used only for late binding. Members must
    /// therefore not be reordered, inserted or removed.
    /// </summary>
    [ComImport()]
    [Guid("91DB4918-0FD9-4FED-955E-85E9A66FA8AF")]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface XComm___v50
    {
        
        /// <summary>
        /// A read-write bool property. In a COM interface a bool crosses as VARIANT_BOOL, where
        /// true is -1 and false is 0, and the runtime converts in both directions. The getter and
        /// setter share one DispId, as automation property get and put do.
        /// </summary>
        [DispId(1745027072)]
        bool DisabledServer
        {
            // InternalCall with MethodCodeType.Runtime means there is no managed body; the runtime
            // supplies the stub that forwards the call to the native getter. Every member below
            // carries the same pair of settings.
            [DispId(1745027072)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            // The param target applies In to the setter's implicit value parameter, so the new
            // value is only passed in and nothing is copied back.
            [param: In()]
            [DispId(1745027072)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            set;
        }

        /// <summary>
        /// NCard goes in by value. Activity, VAddress, Svr and the optional Pwr and Delay are
        /// passed by reference, so the native side can overwrite them and the caller's variables
        /// hold those values when the call returns. C# callers may leave out the two Optional
        /// parameters.
        /// </summary>
        [DispId(1610809350)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Enabled_Card([In()] int NCard, [In()] [Out()] ref short Activity, [In()] [Out()] ref int VAddress, [In()] [Out()] ref short Svr, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In()] [Out()] [Optional()] ref short Delay);

        /// <summary>
        /// VAddress is a 32-bit int passed by value. Svr is by reference and may come back changed,
        /// and Pwr is an optional by-reference BSTR that a C# caller may omit.
        /// </summary>
        [DispId(1610809351)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ReadCard([In()] int VAddress, [In()] [Out()] ref short Svr, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes no arguments; the VARIANT_BOOL result is converted to a managed true or false
        /// before it reaches the caller.
        /// </summary>
        [DispId(1610809352)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool ConnectSRV();

        /// <summary>
        /// Has the same shape as ConnectSRV: no arguments and a bool result, under its own DispId.
        /// </summary>
        [DispId(1610809353)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool ConnectWS();

        /// <summary>
        /// PhoneNumber is the only by-value argument. Msg, Srv and Pwr are all required
        /// by-reference parameters, so a caller must supply a variable for each even if it ignores
        /// what comes back.
        /// </summary>
        [DispId(1610809359)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Send_SMS([In()] [MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Mirrors Send_SMS, with Address in place of PhoneNumber. Because Msg is by reference, the
        /// string the caller holds afterwards may differ from the one it sent.
        /// </summary>
        [DispId(1610809360)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Send_E_Mail([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Has the same parameter layout as Send_SMS and Send_E_Mail and differs only in its first
        /// by-value string and its DispId.
        /// </summary>
        [DispId(1610809361)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Send_Fax([In()] [MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// The result is marshaled as a VARIANT and surfaces as object, so its runtime type depends
        /// on what the native side stores; callers must check or convert it before use. Voice is an
        /// optional by-reference short.
        /// </summary>
        [DispId(1610809367)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object LocalVoice([In()] [MarshalAs(UnmanagedType.BStr)] string Msg, [In()] [Out()] [Optional()] ref short Voice);

        /// <summary>
        /// Same signature as LocalVoice, including the VARIANT result that arrives as object, under
        /// a different DispId.
        /// </summary>
        [DispId(1610809368)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object VoiceOnTheNet([In()] [MarshalAs(UnmanagedType.BStr)] string Msg, [In()] [Out()] [Optional()] ref short Voice);

        /// <summary>
        /// IP is passed by value. Port is a 32-bit int by reference, so a value such as 50000,
        /// which is above the short maximum of 32767, still fits. Msg and the optional Srv are by
        /// reference, and the result is a VARIANT returned as object.
        /// </summary>
        [DispId(1610809375)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object WriteSocket([In()] [MarshalAs(UnmanagedType.BStr)] string IP, [In()] [Out()] ref int Port, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] [Optional()] ref short Srv);

        /// <summary>
        /// Takes one BSTR by value and returns a BSTR, which the runtime converts to a managed
        /// string and frees.
        /// </summary>
        [DispId(1610809382)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SendPassword([In()] [MarshalAs(UnmanagedType.BStr)] string Pass);

        /// <summary>
        /// VAddress is a short here, unlike the int VAddress of ReadCard and ReadLogCard. A value
        /// such as 40000 cannot be passed without overflow because it exceeds 32767.
        /// </summary>
        [DispId(1610809389)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ReadNumTransAux([In()] short VAddress, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Srv is a by-reference int here rather than the short used by most members, so the
        /// caller's variable must be declared as int for the call to compile.
        /// </summary>
        [DispId(1610809390)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ReadLogCard([In()] int VAddress, [In()] [Out()] ref int Srv);

        /// <summary>
        /// Like ReadLogCard, it uses an int Srv. Pwr is a required by-reference BSTR here and
        /// cannot be omitted.
        /// </summary>
        [DispId(1610809391)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void DeleteAllMemoryAux([In()] int VAddress, [In()] [Out()] ref int Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Parameterless; the 16-bit result is returned directly rather than through a by-reference
        /// argument.
        /// </summary>
        [DispId(1610809399)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short MaxSrv();

        /// <summary>
        /// Same parameterless, short-returning shape as MaxSrv.
        /// </summary>
        [DispId(1610809400)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short MaxPlc();

        /// <summary>
        /// Ind goes in by value and Srv by reference; the result is a 32-bit int.
        /// </summary>
        [DispId(1610809401)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int PlcType([In()] short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Address is the only by-value argument. Ind and Srv are required references, while
        /// ShortDt, Value and Code are optional. ShortDt crosses as a VARIANT_BOOL by reference, so
        /// the caller's bool may be changed.
        /// </summary>
        [DispId(1610809402)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int DT([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] ref bool ShortDt, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Address is a short by value and Srv is by reference. The optional Value and Code strings
        /// are by reference, and the BSTR result is converted to a managed string.
        /// </summary>
        [DispId(1610809403)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK0([In()] short Address, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Takes a string Address by value with Ind and Srv by reference, and converts the
        /// VARIANT_BOOL result to bool.
        /// </summary>
        [DispId(1610809406)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool PLC_IN([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Identical parameter list and result type to PLC_IN, under the next DispId.
        /// </summary>
        [DispId(1610809407)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool PLC_OUT([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Same required arguments as PLC_IN, plus the optional by-reference Value and Code
        /// strings; returns bool.
        /// </summary>
        [DispId(1610809410)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool WR([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Same parameter list as WR, but the result is a 32-bit int rather than bool.
        /// </summary>
        [DispId(1610809411)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int SV([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Takes only Address, Ind and Srv, like PLC_IN, but returns an int.
        /// </summary>
        [DispId(1610809412)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int EV([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Like WK0 but without Srv; only Address and the two optional strings are passed.
        /// </summary>
        [DispId(1610809413)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK1([In()] short Address, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Has the required-arguments-only shape of PLC_IN with a bool result.
        /// </summary>
        [DispId(1610809414)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool MX([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Same parameter list and bool result as WR.
        /// </summary>
        [DispId(1610809415)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool MY([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Unlike the string-address members above, Address is a short here; Ind and Srv are by
        /// reference.
        /// </summary>
        [DispId(1610809416)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool IH([In()] short Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Short Address plus the optional Value and Code strings that the WR-style members take.
        /// </summary>
        [DispId(1610809417)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool OH([In()] short Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Shares WR's signature exactly: string Address, Ind and Srv by reference, and optional
        /// Value and Code.
        /// </summary>
        [DispId(1610809420)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool WL([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Takes the same parameters as DT, including the optional by-reference ShortDt, and
        /// likewise returns an int.
        /// </summary>
        [DispId(1610809421)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int LDT([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] ref bool ShortDt, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Ind is passed by value here, while Srv, Value and Code are by reference, with the last
        /// two optional.
        /// </summary>
        [DispId(1610809422)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool K0([In()] short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Matches K0 without the Srv parameter.
        /// </summary>
        [DispId(1610809423)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool K1([In()] short Ind, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Point goes in by value. The optional Value and Code strings are by reference, and the
        /// result is a BSTR.
        /// </summary>
        [DispId(1610809439)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DataPoint([In()] [MarshalAs(UnmanagedType.BStr)] string Point, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Takes one BSTR in and returns one BSTR, with no by-reference parameters.
        /// </summary>
        [DispId(1610809455)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string Send_Log([In()] [MarshalAs(UnmanagedType.BStr)] string Msg);

        /// <summary>
        /// Parameterless and returns a short, like MaxSrv and MaxPlc.
        /// </summary>
        [DispId(1610809463)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short MaxEny();

        /// <summary>
        /// Returns a BSTR. Srv is the only by-reference argument; Ind goes in by value.
        /// </summary>
        [DispId(1610809472)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EnergyData([In()] short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Here Value is the by-value input and Ind is by reference, the reverse of members such as
        /// EnergyData where Ind goes in by value. Code is optional.
        /// </summary>
        [DispId(1610809473)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string AuxEnergy([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Takes a short and returns a short, with Srv by reference.
        /// </summary>
        [DispId(1610809474)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short CPU_Address([In()] short Address, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Num_card is the only by-value argument. The strings level, Data and Ora are required
        /// references, and XData1 and XData2 are optional ones. Any of them may be replaced by the
        /// native side, separately from the short result.
        /// </summary>
        [DispId(1610809482)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short Local_card([In()] [MarshalAs(UnmanagedType.BStr)] string Num_card, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string level, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Data, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Ora, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string XData1, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string XData2);

        /// <summary>
        /// Num_Fascia is by value. Inizio, Fine, Address and Svr are required references, and Pwr
        /// is optional.
        /// </summary>
        [DispId(1610809483)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Set_Fasce([In()] short Num_Fascia, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Fine, [In()] [Out()] ref short Address, [In()] [Out()] ref short Svr, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Code is a 32-bit int by value and Srv is a required reference. Data is an optional
        /// by-reference string.
        /// </summary>
        [DispId(1610809491)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Busy([In()] int Code, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Data);

        /// <summary>
        /// Only NameFile is required; Srv is an optional reference that a caller may leave out.
        /// </summary>
        [DispId(1610809492)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void FrameCapture([In()] [MarshalAs(UnmanagedType.BStr)] string NameFile, [In()] [Out()] [Optional()] ref short Srv);

        /// <summary>
        /// TimeRecorder is a short, so the largest value it accepts is 32767. NameFile is by
        /// reference here, unlike in FrameCapture, so the caller's string may change.
        /// </summary>
        [DispId(1610809493)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void VideoCapture([In()] short TimeRecorder, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In()] [Out()] [Optional()] ref short Srv);

        /// <summary>
        /// Value is a 16-bit short in the range -32768 to 32767, and Srv may be omitted.
        /// </summary>
        [DispId(1610809494)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetUpperLimit([In()] short Value, [In()] [Out()] [Optional()] ref short Srv);

        /// <summary>
        /// Same shape as SetUpperLimit: a by-value short and an optional by-reference Srv.
        /// </summary>
        [DispId(1610809495)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetLowerLimit([In()] short Value, [In()] [Out()] [Optional()] ref short Srv);

        /// <summary>
        /// Destination is an int by value. NameFile and the optional Srv are by reference.
        /// </summary>
        [DispId(1610809496)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void MyVideo([In()] int Destination, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In()] [Out()] [Optional()] ref short Srv);

        /// <summary>
        /// Takes a short and returns an int, so the result type is wider than the input, whereas
        /// CPU_Address returns a short.
        /// </summary>
        [DispId(1610809502)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int VirtualAddress([In()] short CPU_Address, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Process is a 32-bit int by value; the result is a single-precision float.
        /// </summary>
        [DispId(1610809507)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        float TaskTime([In()] int Process, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Takes a string Command by value and returns a BSTR result.
        /// </summary>
        [DispId(1610809508)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnf([In()] [MarshalAs(UnmanagedType.BStr)] string Command);

        /// <summary>
        /// Address is a short by value, Ind and Srv are by reference, and the result is a BSTR.
        /// </summary>
        [DispId(1610809521)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MSV([In()] short Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Takes MSV's parameters plus the optional by-reference Value and Code strings.
        /// </summary>
        [DispId(1610809522)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MEV([In()] short Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Pwr is required here, not optional, so every call must supply a string variable for it.
        /// </summary>
        [DispId(1610809530)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ResetInput([In()] short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Only ValueLed is by value. ValueBuzzer, Ind, Srv and Pwr are all required references.
        /// </summary>
        [DispId(1610809538)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetLedPRX([In()] short ValueLed, [In()] [Out()] ref short ValueBuzzer, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Num_Inp goes in by value. Ind, Srv and a required Pwr are by reference.
        /// </summary>
        [DispId(1610809546)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ResetOneInput([In()] short Num_Inp, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Value is a by-value string. TimeOFF, Ind and Srv are required short references, and Pwr
        /// is optional.
        /// </summary>
        [DispId(1610809554)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void WriteDSPBuzzer([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] ref short TimeOFF, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same parameter layout as WriteDSPBuzzer.
        /// </summary>
        [DispId(1610809555)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void WriteDSPBackLight([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] ref short TimeOFF, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Msg is the only by-value argument. Eight short references, from Num_Line through Srv,
        /// must each be supplied as variables, and Pwr is optional.
        /// </summary>
        [DispId(1610809556)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void DSPWriteMsg([In()] [MarshalAs(UnmanagedType.BStr)] string Msg, [In()] [Out()] ref short Num_Line, [In()] [Out()] ref short LineMode, [In()] [Out()] ref short BuzzMode, [In()] [Out()] ref short BuzzTime, [In()] [Out()] ref short LedMode, [In()] [Out()] ref short LedTime, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// MsgL1 is by value, but MsgL2 and MsgL3 are by reference. There is no Num_Line, so seven
        /// short references follow, from LineMode to Srv.
        /// </summary>
        [DispId(1610809557)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void DSPWrite3Msg([In()] [MarshalAs(UnmanagedType.BStr)] string MsgL1, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In()] [Out()] ref short LineMode, [In()] [Out()] ref short BuzzMode, [In()] [Out()] ref short BuzzTime, [In()] [Out()] ref short LedMode, [In()] [Out()] ref short LedTime, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Extends DSPWrite3Msg with a fourth by-reference string, MsgL4, ahead of the same seven
        /// short references.
        /// </summary>
        [DispId(1610809558)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void DSPWrite4Msg([In()] [MarshalAs(UnmanagedType.BStr)] string MsgL1, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In()] [Out()] ref short LineMode, [In()] [Out()] ref short BuzzMode, [In()] [Out()] ref short BuzzTime, [In()] [Out()] ref short LedMode, [In()] [Out()] ref short LedTime, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind is by value and Srv by reference; Pwr may be omitted.
        /// </summary>
        [DispId(1610809559)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ReadDisplay([In()] short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Button is by value. Ind and Srv are required references, and Pwr is optional.
        /// </summary>
        [DispId(1610809567)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ResetButtonDSP([In()] short Button, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Like SysCnf, but adds an optional by-reference Value that the native side may overwrite.
        /// </summary>
        [DispId(1610809584)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfAux([In()] [MarshalAs(UnmanagedType.BStr)] string Command, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Same signature as SysCnfAux under a separate DispId.
        /// </summary>
        [DispId(1610809585)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfPlc([In()] [MarshalAs(UnmanagedType.BStr)] string Command, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Takes one by-value string and returns nothing.
        /// </summary>
        [DispId(1610809586)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ProcessName([In()] [MarshalAs(UnmanagedType.BStr)] string Name);

        /// <summary>
        /// WordOut is by reference even though it is the leading argument, so the caller's string
        /// may be replaced. Ind and Srv are required, and Pwr is optional.
        /// </summary>
        [DispId(1610809594)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetAllOutput([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Code is a 32-bit int by value. Ind and Srv are required references, while Value and Pwr
        /// are optional.
        /// </summary>
        [DispId(1610809595)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SubCode([In()] int Code, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Value is a by-value short. Ind and Srv are required references, and Pwr is optional.
        /// </summary>
        [DispId(1610809596)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ReadLogCassaforte([In()] short Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// CodeImp is the only by-value input. Six references are required: CardNum, level,
        /// FlagControl, DateScad, HourScad and Timeframes, followed by the optional int references
        /// Data1 and Data2. The result is a BSTR.
        /// </summary>
        [DispId(1610809618)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WriteCard([In()] int CodeImp, [In()] [Out()] ref int CardNum, [In()] [Out()] ref short level, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In()] [Out()] ref short Timeframes, [In()] [Out()] [Optional()] ref int Data1, [In()] [Out()] [Optional()] ref int Data2);

        /// <summary>
        /// CodeA and LivA are required. CodeB and LivB are optional and come after the optional
        /// Pwr, so a C# caller supplying them without Pwr needs named arguments.
        /// </summary>
        [DispId(1610809627)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void WriteValidCode([In()] int CodeA, [In()] [Out()] ref short LivA, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In()] [Out()] [Optional()] ref int CodeB, [In()] [Out()] [Optional()] ref short LivB);

        /// <summary>
        /// Address is by value. value1, value2, Ind and Srv are required references, followed by
        /// seven optional string references, from Code to Value8. The result is a BSTR.
        /// </summary>
        [DispId(1610809638)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MDT([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string value1, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string value2, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string value3, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value4, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value5, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value6, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value7, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value8);

        /// <summary>
        /// Value is a 32-bit int by value. Ind and Srv are required references, and Pwr is
        /// optional.
        /// </summary>
        [DispId(1610809647)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetOutPrx([In()] int Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Shares WR's signature: string Address, required Ind and Srv, and optional Value and
        /// Code, with a bool result.
        /// </summary>
        [DispId(1610809662)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool WY([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Takes a string by value and returns a byte, so the result is limited to the range 0 to
        /// 255.
        /// </summary>
        [DispId(1610809671)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        byte ByteDecode([In()] [MarshalAs(UnmanagedType.BStr)] string CodeByte);

        /// <summary>
        /// Value is a by-value string. Ind and Srv are required references, and Pwr is optional.
        /// </summary>
        [DispId(1610809680)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CommandScene([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind goes in by value and Srv comes back by reference; there is no result value.
        /// </summary>
        [DispId(1610809681)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ReadDimmer([In()] short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Register is by value but Value is by reference, so the caller's Value variable may be
        /// overwritten. Pwr is optional.
        /// </summary>
        [DispId(1610809682)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void WriteDimmer([In()] short Register, [In()] [Out()] ref short Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes no arguments and returns nothing.
        /// </summary>
        [DispId(1610809691)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void StartServer();

        /// <summary>
        /// Same empty signature as StartServer.
        /// </summary>
        [DispId(1610809692)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void StartWorkstation();

        /// <summary>
        /// ISActive crosses as a VARIANT_BOOL by reference, so the caller's bool can be set by the
        /// call. The result is a 32-bit int.
        /// </summary>
        [DispId(1610809693)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int SerchApp([In()] [MarshalAs(UnmanagedType.BStr)] string myName, [In()] [Out()] ref bool ISActive);

        /// <summary>
        /// lForm is marshaled as an IDispatch pointer by reference. The object passed must expose
        /// IDispatch, and afterwards the variable may refer to a different object.
        /// </summary>
        [DispId(1610809719)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void LockMouse([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object lForm);

        /// <summary>
        /// Takes no arguments and returns nothing.
        /// </summary>
        [DispId(1610809720)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void UnlockMouse();

        /// <summary>
        /// Flag is a by-value short. Srv is by reference, Value is an optional string reference,
        /// and the result is bool.
        /// </summary>
        [DispId(1610809737)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool Ext_Process_Flag([In()] short Flag, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Value is a by-value string. Ind and Srv are required references, and Pwr is optional.
        /// </summary>
        [DispId(1610809746)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void WriteEnabledCnfDSP([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same layout as WriteEnabledCnfDSP, with Code as the by-value string.
        /// </summary>
        [DispId(1610809747)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void WriteDSPSetting([In()] [MarshalAs(UnmanagedType.BStr)] string Code, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Cmd goes in by value. Id and Srv are required short references, and Value is optional.
        /// </summary>
        [DispId(1610809756)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void MultimediaPlayer([In()] [MarshalAs(UnmanagedType.BStr)] string Cmd, [In()] [Out()] ref short Id, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// key is a by-value short. name1, name2, nameValue and Value are four required string
        /// references, and the result is a BSTR.
        /// </summary>
        [DispId(1610809758)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IntSyswin([In()] short key, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string name1, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string name2, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Ind is by value and Srv by reference; the result is a BSTR.
        /// </summary>
        [DispId(1610809768)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn1([In()] short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Same signature as CounterIn1.
        /// </summary>
        [DispId(1610809769)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn2([In()] short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Same signature as CounterIn1 and CounterIn2.
        /// </summary>
        [DispId(1610809770)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn3([In()] short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Same inputs as the CounterIn members, but nothing is returned.
        /// </summary>
        [DispId(1610809771)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ReadCounter([In()] short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Parameterless and returns a BSTR converted to a managed string.
        /// </summary>
        [DispId(1610809772)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ObjVersion();

        /// <summary>
        /// NumReg, Ind and Srv are required references. Value has a default value, so a C# caller
        /// that omits it passes an empty string. Code is optional with no stated default.
        /// </summary>
        [DispId(1610809787)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int DTHP([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short NumReg, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Address is a by-value short, and Ind and Srv are by reference. The result is of type
        /// Flag.
        /// </summary>
        [DispId(1610809788)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        Flag HP_ReadIO([In()] short Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Registry is by value. Root, key, Section and nameValue are required references. Value
        /// defaults to "*" when a C# caller omits it. The result is a BSTR.
        /// </summary>
        [DispId(1610809798)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string XML([In()] [MarshalAs(UnmanagedType.BStr)] string Registry, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Root, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string key, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Section, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In()] [Out()] [Optional()] [DefaultParameterValue("*")] [MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Buffer is a 32-bit int by value, and the result is a single-precision float.
        /// </summary>
        [DispId(1610809817)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        float BufferCount([In()] int Buffer, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Pause is an ordinary C# optional parameter, so calling with no argument passes 10.
        /// </summary>
        [DispId(1610809819)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CallFilter([In()] int Pause = 10);

        /// <summary>
        /// Index is by value. Ind and Srv are required references, and Pwr is optional.
        /// </summary>
        [DispId(1610809830)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ReadDaikinMode([In()] short Index, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Command is an int by value. Value, Ind and Srv are required references, and no Pwr is
        /// taken.
        /// </summary>
        [DispId(1610809841)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void HP_ReadConfiguration([In()] int Command, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Same as HP_ReadConfiguration plus a required by-reference Pwr.
        /// </summary>
        [DispId(1610809842)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void HP_WriteConfiguration([In()] int Command, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// DayWeek is by value. Master, Node, Ind and Srv are all required short references.
        /// </summary>
        [DispId(1610809843)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void HP_ReadChrono([In()] short DayWeek, [In()] [Out()] ref short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Master is the only by-value input. Thirteen short references follow: Node, Group, Hour1
        /// to Hour8, DayWeek, Ind and Srv. A required Pwr comes last, so a call needs fourteen
        /// variables.
        /// </summary>
        [DispId(1610809844)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void HP_WriteChrono([In()] short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref short Group, [In()] [Out()] ref short Hour1, [In()] [Out()] ref short Hour2, [In()] [Out()] ref short Hour3, [In()] [Out()] ref short Hour4, [In()] [Out()] ref short Hour5, [In()] [Out()] ref short Hour6, [In()] [Out()] ref short Hour7, [In()] [Out()] ref short Hour8, [In()] [Out()] ref short DayWeek, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// IS_Slave is a VARIANT_BOOL by reference. Num_Inp is by value, and every other argument,
        /// including Pwr, is a required reference.
        /// </summary>
        [DispId(1610809845)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ResetOneInputIO([In()] short Num_Inp, [In()] [Out()] ref short MasterIO, [In()] [Out()] ref short SlaveIO, [In()] [Out()] ref bool IS_Slave, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Mode is a byte by value. Channel, Value, Delay1, Delay2, Ind and Srv are required short
        /// references. Attended is an optional bool, and an omitted Pwr is passed as an empty
        /// string.
        /// </summary>
        [DispId(1610809856)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void DMX_SetValue([In()] byte Mode, [In()] [Out()] ref short Channel, [In()] [Out()] ref short Value, [In()] [Out()] ref short Delay1, [In()] [Out()] ref short Delay2, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] ref bool Attended, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Mode is a byte by value. Channel, Ind and Srv are short references.
        /// </summary>
        [DispId(1610809857)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void DMX_ReadValue([In()] byte Mode, [In()] [Out()] ref short Channel, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Same signature as DMX_ReadValue.
        /// </summary>
        [DispId(1610809858)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void DMX_ReadDefaultValue([In()] byte Mode, [In()] [Out()] ref short Channel, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Value is a byte here, limited to 0 to 255, while DMX_SetValue takes a short Value. Pwr
        /// defaults to an empty string.
        /// </summary>
        [DispId(1610809859)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void DMX_WriteDefaultValue([In()] byte Mode, [In()] [Out()] ref short Channel, [In()] [Out()] ref byte Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind is by value and Srv by reference. An omitted Pwr is passed as an empty string.
        /// </summary>
        [DispId(1610809860)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void DMX_Reset([In()] short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// XC_Code is an int by value. Data is a required string reference, and Ind is an int
        /// reference rather than a short. Pwr defaults to an empty string.
        /// </summary>
        [DispId(1610809871)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void WriteValue([In()] int XC_Code, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Data, [In()] [Out()] ref int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same signature as WriteValue.
        /// </summary>
        [DispId(1610809872)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ReadValue([In()] int XC_Code, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Data, [In()] [Out()] ref int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes a 32-bit int by value and returns a Flag.
        /// </summary>
        [DispId(1610809873)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        Flag WordDecode([In()] int WordValue);

        /// <summary>
        /// NPhone is by value. Activity, VAddress and Svr are required references, and VAddress is
        /// an int. Master defaults to 5 when omitted, and Pwr is optional.
        /// </summary>
        [DispId(1610809884)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Enabled_Phone([In()] [MarshalAs(UnmanagedType.BStr)] string NPhone, [In()] [Out()] ref short Activity, [In()] [Out()] ref int VAddress, [In()] [Out()] ref short Svr, [In()] [Out()] [Optional()] [DefaultParameterValue(((short)(5)))] ref short Master, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind is an int by value. Pwr defaults to an empty string, and MasterHP is an optional
        /// bool reference.
        /// </summary>
        [DispId(1610809885)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void DeleteGsmLog([In()] int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In()] [Out()] [Optional()] ref bool MasterHP);

        /// <summary>
        /// Same leading parameters as DeleteGsmLog, plus NumLog, which defaults to 65535. That
        /// default fits only because NumLog is an int; it exceeds the short maximum of 32767.
        /// </summary>
        [DispId(1610809886)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ReadGsmLog([In()] int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In()] [Out()] [Optional()] ref bool MasterHP, [In()] [Out()] [Optional()] [DefaultParameterValue(((int)(65535)))] ref int NumLog);

        /// <summary>
        /// Ind is an int by reference here. MasterHP is a short defaulting to 0, unlike the bool
        /// MasterHP of the log members.
        /// </summary>
        [DispId(1610809887)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CheckPhone([In()] [MarshalAs(UnmanagedType.BStr)] string NPhone, [In()] [Out()] ref int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue(((short)(0)))] ref short MasterHP);

        /// <summary>
        /// Ind is an int by value, Srv is a required reference, and MasterHP is a short defaulting
        /// to 0.
        /// </summary>
        [DispId(1610809888)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ReadPhone([In()] int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue(((short)(0)))] ref short MasterHP);

        /// <summary>
        /// Same signature as ReadPhone.
        /// </summary>
        [DispId(1610809889)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void DeleteAllPhone([In()] int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue(((short)(0)))] ref short MasterHP);

        /// <summary>
        /// NameFile is the only required argument. MyMonth is an optional byte, limited to 0 to
        /// 255, and MyYear and RootData are optional strings.
        /// </summary>
        [DispId(1610809890)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Log_Show([In()] [MarshalAs(UnmanagedType.BStr)] string NameFile, [In()] [Out()] [Optional()] ref byte MyMonth, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string MyYear, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string RootData);

        /// <summary>
        /// Adds a required by-reference Ind to the Send_SMS layout; Msg, Srv and Pwr are also
        /// required references.
        /// </summary>
        [DispId(1610809898)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Send_SMS_HP([In()] [MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes a 32-bit int by value and returns a 32-bit int.
        /// </summary>
        [DispId(1610809909)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int WordToInteger([In()] int Valore);

        /// <summary>
        /// Same int-to-int shape as WordToInteger.
        /// </summary>
        [DispId(1610809910)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int IntegertoWord([In()] int Value);

        /// <summary>
        /// Extends Enabled_Phone with a required TimeFrame reference after Activity. Master still
        /// defaults to 5.
        /// </summary>
        [DispId(1610809921)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Enabled_PhonePass([In()] [MarshalAs(UnmanagedType.BStr)] string NPhone, [In()] [Out()] ref short Activity, [In()] [Out()] ref short TimeFrame, [In()] [Out()] ref int VAddress, [In()] [Out()] ref short Svr, [In()] [Out()] [Optional()] [DefaultParameterValue(((short)(5)))] ref short Master, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// NBand is a short by value and Ind is an int reference. Pwr defaults to an empty string.
        /// </summary>
        [DispId(1610809932)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Read_Band([In()] short NBand, [In()] [Out()] ref int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same layout as Set_Fasce: StartHour and StopHour are string references, and Address and
        /// Svr are short references.
        /// </summary>
        [DispId(1610809933)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Set_Band([In()] short NBand, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In()] [Out()] ref short Address, [In()] [Out()] ref short Svr, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Master is by value. Line, Ballast, Value, Ind and Srv are required short references, and
        /// Pwr defaults to an empty string.
        /// </summary>
        [DispId(1610809944)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void DALI_OnOff_Ballast([In()] short Master, [In()] [Out()] ref short Line, [In()] [Out()] ref short Ballast, [In()] [Out()] ref short Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same as DALI_OnOff_Ballast with Group in place of Ballast.
        /// </summary>
        [DispId(1610809945)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void DALI_OnOff_Group([In()] short Master, [In()] [Out()] ref short Line, [In()] [Out()] ref short Group, [In()] [Out()] ref short Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// level and Fade are byte references, each limited to 0 to 255. The other arguments match
        /// DALI_OnOff_Ballast.
        /// </summary>
        [DispId(1610809946)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void DALI_Dimmer_Ballast([In()] short Master, [In()] [Out()] ref short Line, [In()] [Out()] ref short Ballast, [In()] [Out()] ref byte level, [In()] [Out()] ref byte Fade, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same as DALI_Dimmer_Ballast with Group in place of Ballast.
        /// </summary>
        [DispId(1610809947)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void DALI_Dimmer_Group([In()] short Master, [In()] [Out()] ref short Line, [In()] [Out()] ref short Group, [In()] [Out()] ref byte level, [In()] [Out()] ref byte Fade, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// SceneL1 and SceneL2 are System.Array references, so the native side may hand back
        /// different arrays. Ind and Srv are required, and Pwr defaults to an empty string.
        /// </summary>
        [DispId(1610809948)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void DALI_Go_To_Scene([In()] short Master, [In()] [Out()] ref Array SceneL1, [In()] [Out()] ref Array SceneL2, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind goes in by value and Srv by reference.
        /// </summary>
        [DispId(1610809949)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void HP_ReadStatusDALI([In()] short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Every argument is by reference and none is by value, so each of the five must be a
        /// variable. Cmd is an int here, and the result is a BSTR.
        /// </summary>
        [DispId(1610809968)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FillPacket([In()] [Out()] ref short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref bool PacWrite, [In()] [Out()] ref int Cmd, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string subCmd);

        /// <summary>
        /// Master is by value. Zone, Ind and Srv are short references, Value is an int reference,
        /// and Pwr defaults to an empty string.
        /// </summary>
        [DispId(1610809979)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Set_Digital_AV([In()] short Master, [In()] [Out()] ref short Zone, [In()] [Out()] ref int Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same as Set_Digital_AV without Value and Pwr.
        /// </summary>
        [DispId(1610809980)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Read_Digital_AV([In()] short Master, [In()] [Out()] ref short Zone, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Adds a required short Command reference before the int Value reference of
        /// Set_Digital_AV.
        /// </summary>
        [DispId(1610809981)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Set_Analog_AV([In()] short Master, [In()] [Out()] ref short Zone, [In()] [Out()] ref short Command, [In()] [Out()] ref int Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same as Set_Analog_AV without Value and Pwr.
        /// </summary>
        [DispId(1610809982)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Read_Analog_AV([In()] short Master, [In()] [Out()] ref short Zone, [In()] [Out()] ref short Command, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Scenery, Ind and Srv are short references, and Pwr defaults to an empty string.
        /// </summary>
        [DispId(1610809983)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Set_Scenery_AV([In()] short Master, [In()] [Out()] ref short Scenery, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// IR_Command is a System.Array passed by reference, so the caller's variable may refer to
        /// a new array afterwards.
        /// </summary>
        [DispId(1610809984)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void IR_Command_AV([In()] short Master, [In()] [Out()] ref Array IR_Command, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Master is by value, and Ind and Srv are references. An omitted Pwr is passed as an empty
        /// string.
        /// </summary>
        [DispId(1610809995)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Reset_AV([In()] short Master, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Like VirtualAddress, it returns an int from a short CPU_Address, but it also takes
        /// Master and Node by reference.
        /// </summary>
        [DispId(1610810011)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int VirtualCpu_Address([In()] short CPU_Address, [In()] [Out()] ref short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Value is optional yet by value, unlike most optional parameters here; omitting it passes
        /// an empty string. Code is an optional reference, and the result is bool.
        /// </summary>
        [DispId(1610810014)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool StandbySvr([In()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Ind goes in by value and Srv by reference; there is no result value.
        /// </summary>
        [DispId(1610810025)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Status([In()] short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Register is an int by value. Bit is a byte reference and Value a VARIANT_BOOL reference.
        /// The int result is separate from the optional Code string.
        /// </summary>
        [DispId(1610810041)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int WriteBit([In()] int Register, [In()] [Out()] ref byte Bit, [In()] [Out()] ref bool Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Cmd is a short here, while FillPacket takes an int Cmd. SendWrite is a bool reference,
        /// and Pwr has its own literal default used when a caller omits it.
        /// </summary>
        [DispId(1610810055)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SendFillPacked([In()] short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] ref short Cmd, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In()] [Out()] ref bool SendWrite, [In()] [Out()] [Optional()] [DefaultParameterValue("pippo")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Node, Ind and Srv are short references, and Pwr defaults to an empty string.
        /// </summary>
        [DispId(1610810066)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SendEnabled([In()] short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Address is by value. Subject, Msg and Srv are required references, Attachment defaults
        /// to an empty string, and Pwr is optional with no stated default.
        /// </summary>
        [DispId(1610810084)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Service_Email([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Subject, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Attachment, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// NBand is a short reference here, unlike Read_Band, which takes it by value.
        /// </summary>
        [DispId(1610810095)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Read_BandPhonePass([In()] short Master, [In()] [Out()] ref short NBand, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// StartHour, StartMinute, StopHour and StopMinute are separate string references, while
        /// Set_Band takes only StartHour and StopHour. Pwr defaults to an empty string.
        /// </summary>
        [DispId(1610810096)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Set_BandPhonePass([In()] short Master, [In()] [Out()] ref short NBand, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
    }
}
