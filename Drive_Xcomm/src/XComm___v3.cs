/*
 * Declares a COM interface so .NET code can call an external component through a runtime-generated
 * wrapper. Every member is bodiless and marked InternalCall with MethodCodeType.Runtime, so the
 * CLR forwards each call to the COM object's function table in the order the members are declared.
 * Arguments cross the boundary through interop marshaling: strings go as BSTRs, bool as
 * VARIANT_BOOL, and object returns as VARIANTs. Most members pass their later arguments by ref
 * with [In, Out], so values the component writes come back into the caller's variables. A failing
 * HRESULT comes back as an exception, not as a return value.
 */
namespace Drive_Xcomm
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport marks the interface as defined by a COM component rather than by this assembly.
    /// The Guid is the interface identifier the runtime asks for in QueryInterface when a COM
    /// object is cast to this type, so changing it makes those casts fail. No InterfaceType
    /// attribute is given, so the CLR treats the interface as dual and binds early calls by slot
    /// position. Inserting, removing or reordering a member shifts every later call onto the wrong
    /// native function.
    /// </summary>
    [ComImport]
    [TypeLibType((short)16)]
    [Guid("736127DC-A577-4210-ADDF-085A80D2DAFB")]
    public interface XComm___v3
    {
        /// <summary>
        /// The getter and setter share one DispId because a COM property is a get/put pair under
        /// one dispatch identifier. In the function table they take two consecutive slots, getter
        /// first, so the accessor order matters too. The value crosses as VARIANT_BOOL. Each read
        /// and each assignment is a separate call into the component; nothing is cached on the
        /// managed side.
        /// </summary>
        [DispId(1745027072)]
        bool DisabledServer { [DispId(1745027072)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] get; [DispId(1745027072)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] set; }

        /// <summary>
        /// Only NCard is input-only. The other arguments are [In, Out] refs, so the caller passes
        /// variables, and whatever the component stores in them is copied back after the call. Pwr
        /// and Delay are [Optional] with no default value. A C# caller that omits them passes
        /// default values through a hidden temporary: a null string, sent as a null BSTR, and 0 for
        /// Delay. Anything the component writes into an omitted argument is discarded, so a caller
        /// that needs that output must pass its own variable.
        /// </summary>
        [DispId(1610809350)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Enabled_Card([In] int NCard, [Out] [In] ref short Activity, [Out] [In] ref int VAddress, [Out] [In] ref short Svr, [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] [In] ref string Pwr, [Out] [Optional] [In] ref short Delay);
        /// <summary>
        /// VAddress is a 32-bit int here. Srv is a ref short, so its variable must be declared
        /// short, because a ref argument must match the parameter type exactly. Pwr is optional and
        /// goes as a null BSTR when omitted.
        /// </summary>
        [DispId(1610809351)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ReadCard([In] int VAddress, [Out] [In] ref short Svr, [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] [In] ref string Pwr);
        /// <summary>
        /// Returns the method's retval converted from VARIANT_BOOL, where any nonzero value reads
        /// as true. PreserveSig is not set, so a failing HRESULT from the component is raised as an
        /// exception rather than reported as false. A caller that only tests the result therefore
        /// needs a try/catch to see those failures.
        /// </summary>
        [DispId(1610809352)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool ConnectSRV();
        /// <summary>
        /// Takes no arguments and follows the same retval and exception rules as ConnectSRV.
        /// </summary>
        [DispId(1610809353)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool ConnectWS();
        /// <summary>
        /// PhoneNumber is input-only, but Msg, Srv and Pwr are [In, Out] refs, so the component can
        /// rewrite the message text before it is copied back. Pass copies if the originals must
        /// stay unchanged. Each ref string is marshaled into a newly allocated BSTR on the way in
        /// and turned into a new managed string afterwards, so the caller's variable ends up
        /// pointing at a different string instance.
        /// </summary>
        [DispId(1610809359)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Send_SMS([In] [MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [Out] [In] ref short Srv, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Same parameter shape as Send_SMS and Send_Fax: one input-only target string, then Msg,
        /// Srv and Pwr round-tripping by ref. None of the arguments is optional, so every call
        /// supplies all four.
        /// </summary>
        [DispId(1610809360)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Send_E_Mail([In] [MarshalAs(UnmanagedType.BStr)] string Address, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [Out] [In] ref short Srv, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Its signature matches Send_E_Mail exactly, so only the DispId and slot position tell the
        /// two apart. Calling code that picks the wrong member still compiles.
        /// </summary>
        [DispId(1610809361)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Send_Fax([In] [MarshalAs(UnmanagedType.BStr)] string FaxNumber, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [Out] [In] ref short Srv, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// The object return is marshaled as a VARIANT. The caller gets whatever boxed type the
        /// component puts in it: null for an empty VARIANT, DBNull.Value for a VARIANT holding
        /// null. Test the runtime type before casting. Voice is optional, and 0 is passed by ref
        /// when it is omitted.
        /// </summary>
        [DispId(1610809367)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        object LocalVoice([In] [MarshalAs(UnmanagedType.BStr)] string Msg, [Out] [Optional] [In] ref short Voice);
        /// <summary>
        /// Same shape as LocalVoice, including the VARIANT return and its unboxing rules. The two
        /// differ only in DispId and function-table slot.
        /// </summary>
        [DispId(1610809368)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        object VoiceOnTheNet([In] [MarshalAs(UnmanagedType.BStr)] string Msg, [Out] [Optional] [In] ref short Voice);
        /// <summary>
        /// IP is input-only, while Port, Msg and the optional Srv round-trip by ref, so the
        /// component can change the caller's port and message variables. The VARIANT return follows
        /// the same rules as LocalVoice.
        /// </summary>
        [DispId(1610809375)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        object WriteSocket([In] [MarshalAs(UnmanagedType.BStr)] string IP, [Out] [In] ref int Port, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [Out] [Optional] [In] ref short Srv);
        /// <summary>
        /// Both the argument and the result are BSTRs. The marshaler copies the returned BSTR into
        /// a managed string and frees the native one, so the caller holds only the managed copy. A
        /// null Pass is sent as a null BSTR.
        /// </summary>
        [DispId(1610809382)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        string SendPassword([In] [MarshalAs(UnmanagedType.BStr)] string Pass);
        /// <summary>
        /// VAddress is a short here, unlike the int VAddress of ReadCard, ReadLogCard and
        /// DeleteAllMemoryAux. A caller holding an int address must cast it, and values above 32767
        /// wrap to negatives in an unchecked cast: 40000 becomes 40000 - 65536 = -25536.
        /// </summary>
        [DispId(1610809389)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ReadNumTransAux([In] short VAddress, [Out] [In] ref short Srv);
        /// <summary>
        /// Srv is a ref int here, whereas most members take ref short Srv. A variable declared for
        /// one cannot be passed to the other, because ref arguments must match the parameter type
        /// exactly.
        /// </summary>
        [DispId(1610809390)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ReadLogCard([In] int VAddress, [Out] [In] ref int Srv);
        /// <summary>
        /// Like ReadLogCard it takes int VAddress and ref int Srv, and it adds Pwr as a required
        /// ref string. None of its arguments can be omitted.
        /// </summary>
        [DispId(1610809391)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DeleteAllMemoryAux([In] int VAddress, [Out] [In] ref int Srv, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Takes no arguments and returns a 16-bit short from the retval. Each call reaches the
        /// component afresh, since no value is cached on the managed side.
        /// </summary>
        [DispId(1610809399)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        short MaxSrv();
        /// <summary>
        /// Same no-argument short query shape as MaxSrv.
        /// </summary>
        [DispId(1610809400)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        short MaxPlc();
        /// <summary>
        /// Ind is input-only here while Srv round-trips by ref. The int result comes from the
        /// retval.
        /// </summary>
        [DispId(1610809401)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int PlcType([In] short Ind, [Out] [In] ref short Srv);
        [DispId(1610809402)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int DT([In] [MarshalAs(UnmanagedType.BStr)] string Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] ref bool ShortDt, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Address is a 16-bit short, unlike the string Address taken by many neighbouring members.
        /// Srv is required and round-trips. Value and Code are optional and go as null BSTRs when
        /// omitted. The string result is copied out of a returned BSTR.
        /// </summary>
        [DispId(1610809403)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        string WK0([In] short Address, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Address is sent as a BSTR while Ind and Srv round-trip by ref. The bool result is
        /// converted from VARIANT_BOOL, so any nonzero value from the component reads as true.
        /// </summary>
        [DispId(1610809406)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool PLC_IN([In] [MarshalAs(UnmanagedType.BStr)] string Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv);
        /// <summary>
        /// Identical signature to PLC_IN. Only the DispId and slot differ, so the compiler cannot
        /// catch one being called in place of the other.
        /// </summary>
        [DispId(1610809407)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool PLC_OUT([In] [MarshalAs(UnmanagedType.BStr)] string Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv);
        [DispId(1610809410)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool WR([In] [MarshalAs(UnmanagedType.BStr)] string Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        [DispId(1610809411)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int SV([In] [MarshalAs(UnmanagedType.BStr)] string Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        [DispId(1610809412)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int EV([In] [MarshalAs(UnmanagedType.BStr)] string Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv);
        /// <summary>
        /// Has the same shape as WK0 minus the Srv argument. Code moving a call between the two
        /// must add or drop that ref argument; Value and Code stay optional in both.
        /// </summary>
        [DispId(1610809413)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        string WK1([In] short Address, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        [DispId(1610809414)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool MX([In] [MarshalAs(UnmanagedType.BStr)] string Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv);
        [DispId(1610809415)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool MY([In] [MarshalAs(UnmanagedType.BStr)] string Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        [DispId(1610809416)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool IH([In] short Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv);
        [DispId(1610809417)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool OH([In] short Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        [DispId(1610809420)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool WL([In] [MarshalAs(UnmanagedType.BStr)] string Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// ShortDt is an optional ref bool. Omitting it passes false through a temporary, and it
        /// crosses as VARIANT_BOOL, so a supplied variable comes back true for any nonzero value
        /// the component writes. The int result is the retval.
        /// </summary>
        [DispId(1610809421)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int LDT([In] [MarshalAs(UnmanagedType.BStr)] string Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] ref bool ShortDt, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        [DispId(1610809422)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool K0([In] short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        [DispId(1610809423)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool K1([In] short Ind, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Point is sent by value and the result is a BSTR copied into a managed string. Value and
        /// Code are optional in/out strings. Omitting them sends null BSTRs, and anything the
        /// component writes into them is lost unless the caller passes variables.
        /// </summary>
        [DispId(1610809439)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        string DataPoint([In] [MarshalAs(UnmanagedType.BStr)] string Point, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// One input string in and one BSTR out. It takes no Srv or Pwr argument, unlike the other
        /// Send_ members, so failures surface only as exceptions.
        /// </summary>
        [DispId(1610809455)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        string Send_Log([In] [MarshalAs(UnmanagedType.BStr)] string Msg);
        /// <summary>
        /// Same no-argument short query shape as MaxSrv and MaxPlc.
        /// </summary>
        [DispId(1610809463)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        short MaxEny();
        /// <summary>
        /// Ind is input-only and Srv round-trips. The result is a returned BSTR converted to a new
        /// managed string.
        /// </summary>
        [DispId(1610809472)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        string EnergyData([In] short Ind, [Out] [In] ref short Srv);
        /// <summary>
        /// Value is input-only and comes first. Ind and Srv are required refs and Code is an
        /// optional ref string, so the argument order differs from most members, where the address
        /// comes first.
        /// </summary>
        [DispId(1610809473)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        string AuxEnergy([In] [MarshalAs(UnmanagedType.BStr)] string Value, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Takes and returns short. VirtualAddress below takes a short and returns an int, so
        /// feeding one result into the other's argument needs an explicit cast where the types
        /// narrow.
        /// </summary>
        [DispId(1610809474)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        short CPU_Address([In] short Address, [Out] [In] ref short Srv);
        /// <summary>
        /// Four ref strings are required and XData1 and XData2 are optional; the short result is
        /// the retval. The parameter named level is lowercase. C# named arguments are
        /// case-sensitive, so a named call must spell it exactly that way.
        /// </summary>
        [DispId(1610809482)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        short Local_card([In] [MarshalAs(UnmanagedType.BStr)] string Num_card, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string level, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string Data, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string Ora, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string XData1, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string XData2);
        /// <summary>
        /// Same layout as Set_Band further down: a short index, two required ref strings, ref short
        /// Address and Svr, then an optional Pwr. Only the parameter names differ, which matters
        /// only to named-argument calls.
        /// </summary>
        [DispId(1610809483)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Set_Fasce([In] short Num_Fascia, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string Inizio, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string Fine, [Out] [In] ref short Address, [Out] [In] ref short Svr, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Code is an int, Srv a required ref and Data an optional ref string. With no return
        /// value, failures show only as exceptions raised from the HRESULT.
        /// </summary>
        [DispId(1610809491)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Busy([In] int Code, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Data);
        /// <summary>
        /// NameFile is input-only here but a ref in VideoCapture and MyVideo, so only those two can
        /// hand a changed file name back to the caller. Srv is optional and sends 0 when omitted.
        /// </summary>
        [DispId(1610809492)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void FrameCapture([In] [MarshalAs(UnmanagedType.BStr)] string NameFile, [Out] [Optional] [In] ref short Srv);
        /// <summary>
        /// TimeRecorder is a short, so wider values must be cast and wrap above 32767. NameFile
        /// round-trips, so pass a copy if the original must stay unchanged.
        /// </summary>
        [DispId(1610809493)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void VideoCapture([In] short TimeRecorder, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string NameFile, [Out] [Optional] [In] ref short Srv);
        /// <summary>
        /// Value is a 16-bit short, so an int such as 70000 must be cast and wraps to 70000 - 65536
        /// = 4464. Srv is optional and 0 is passed by ref when it is omitted.
        /// </summary>
        [DispId(1610809494)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetUpperLimit([In] short Value, [Out] [Optional] [In] ref short Srv);
        /// <summary>
        /// Same shape and short range as SetUpperLimit.
        /// </summary>
        [DispId(1610809495)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetLowerLimit([In] short Value, [Out] [Optional] [In] ref short Srv);
        /// <summary>
        /// Destination is an int while NameFile round-trips by ref. Srv is optional.
        /// </summary>
        [DispId(1610809496)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void MyVideo([In] int Destination, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string NameFile, [Out] [Optional] [In] ref short Srv);
        /// <summary>
        /// Takes a short and returns an int, the reverse widening of CPU_Address's short-to-short
        /// shape. Srv round-trips.
        /// </summary>
        [DispId(1610809502)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int VirtualAddress([In] short CPU_Address, [Out] [In] ref short Srv);
        /// <summary>
        /// Returns a 32-bit float, which keeps about seven significant digits. Integers above
        /// 16777216 cannot all be represented; for example 16777217 comes back as 16777216.
        /// </summary>
        [DispId(1610809507)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        float TaskTime([In] int Process, [Out] [In] ref short Srv);
        /// <summary>
        /// One input Command string in, one BSTR result out, with no ref arguments, so nothing the
        /// caller passes is modified.
        /// </summary>
        [DispId(1610809508)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        string SysCnf([In] [MarshalAs(UnmanagedType.BStr)] string Command);
        /// <summary>
        /// Address is a short while Ind and Srv round-trip. The string result is copied from a
        /// returned BSTR.
        /// </summary>
        [DispId(1610809521)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        string MSV([In] short Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv);
        /// <summary>
        /// Extends MSV's argument list with optional Value and Code ref strings, which go as null
        /// BSTRs when omitted.
        /// </summary>
        [DispId(1610809522)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        string MEV([In] short Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Pwr is required here, unlike the many later members where it is optional. Every
        /// positional call must supply it.
        /// </summary>
        [DispId(1610809530)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ResetInput([In] short Ind, [Out] [In] ref short Srv, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// ValueLed is input-only while ValueBuzzer, Ind and Srv round-trip. All five arguments are
        /// required, so there are no hidden temporaries.
        /// </summary>
        [DispId(1610809538)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetLedPRX([In] short ValueLed, [Out] [In] ref short ValueBuzzer, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Num_Inp is input-only; Ind, Srv and Pwr are required refs. ResetOneInputIO further down
        /// inserts MasterIO, SlaveIO and IS_Slave before Ind, so positional calls cannot be moved
        /// between the two unchanged.
        /// </summary>
        [DispId(1610809546)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ResetOneInput([In] short Num_Inp, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Value is an input-only string and TimeOFF a ref short, ahead of Ind and Srv. Pwr is
        /// optional. WriteDSPBackLight has exactly the same shape.
        /// </summary>
        [DispId(1610809554)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void WriteDSPBuzzer([In] [MarshalAs(UnmanagedType.BStr)] string Value, [Out] [In] ref short TimeOFF, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Identical signature to WriteDSPBuzzer; only the DispId and slot differ.
        /// </summary>
        [DispId(1610809555)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void WriteDSPBackLight([In] [MarshalAs(UnmanagedType.BStr)] string Value, [Out] [In] ref short TimeOFF, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Nine of the ten parameters are refs, and eight of them are shorts in the order Num_Line,
        /// LineMode, BuzzMode, BuzzTime, LedMode, LedTime, Ind, Srv. A positional call that swaps
        /// two of them still compiles, so named arguments guard against silent mix-ups.
        /// </summary>
        [DispId(1610809556)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DSPWriteMsg([In] [MarshalAs(UnmanagedType.BStr)] string Msg, [Out] [In] ref short Num_Line, [Out] [In] ref short LineMode, [Out] [In] ref short BuzzMode, [Out] [In] ref short BuzzTime, [Out] [In] ref short LedMode, [Out] [In] ref short LedTime, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// MsgL1 is input-only while MsgL2 and MsgL3 round-trip by ref. The trailing shorts keep
        /// DSPWriteMsg's order minus Num_Line.
        /// </summary>
        [DispId(1610809557)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DSPWrite3Msg([In] [MarshalAs(UnmanagedType.BStr)] string MsgL1, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [Out] [In] ref short LineMode, [Out] [In] ref short BuzzMode, [Out] [In] ref short BuzzTime, [Out] [In] ref short LedMode, [Out] [In] ref short LedTime, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Adds MsgL4 as a further ref string before the same trailing shorts as DSPWrite3Msg. Each
        /// message line after the first can be rewritten by the component.
        /// </summary>
        [DispId(1610809558)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DSPWrite4Msg([In] [MarshalAs(UnmanagedType.BStr)] string MsgL1, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [Out] [In] ref short LineMode, [Out] [In] ref short BuzzMode, [Out] [In] ref short BuzzTime, [Out] [In] ref short LedMode, [Out] [In] ref short LedTime, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind is input-only, Srv a required ref and Pwr optional.
        /// </summary>
        [DispId(1610809559)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ReadDisplay([In] short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Button is input-only and Ind and Srv round-trip. Pwr may be omitted, and a null BSTR is
        /// sent in its place.
        /// </summary>
        [DispId(1610809567)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ResetButtonDSP([In] short Button, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Adds an optional ref Value to the single Command string taken by SysCnf. When Value is
        /// omitted, a null BSTR is sent and any output is discarded.
        /// </summary>
        [DispId(1610809584)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        string SysCnfAux([In] [MarshalAs(UnmanagedType.BStr)] string Command, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// Same shape as SysCnfAux; only the DispId and slot differ.
        /// </summary>
        [DispId(1610809585)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        string SysCnfPlc([In] [MarshalAs(UnmanagedType.BStr)] string Command, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// Takes one input-only string and returns nothing, so the only failure signal is an
        /// exception.
        /// </summary>
        [DispId(1610809586)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ProcessName([In] [MarshalAs(UnmanagedType.BStr)] string Name);
        /// <summary>
        /// WordOut is the first parameter and already a ref string, so the component may rewrite
        /// the caller's word before Ind and Srv are copied back.
        /// </summary>
        [DispId(1610809594)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetAllOutput([Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string WordOut, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Code is an int; Ind and Srv round-trip, and Value and Pwr are optional ref strings.
        /// </summary>
        [DispId(1610809595)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SubCode([In] int Code, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Value is a short here, not a string, and Pwr is optional.
        /// </summary>
        [DispId(1610809596)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ReadLogCassaforte([In] short Value, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Mixes int and short refs: CardNum, Data1 and Data2 are ref int while level and
        /// Timeframes are ref short, so each variable's declared type must match. Data1 and Data2
        /// are optional and send 0 when omitted. The string result is the retval.
        /// </summary>
        [DispId(1610809618)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        string WriteCard([In] int CodeImp, [Out] [In] ref int CardNum, [Out] [In] ref short level, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string DateScad, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string HourScad, [Out] [In] ref short Timeframes, [Out] [Optional] [In] ref int Data1, [Out] [Optional] [In] ref int Data2);
        /// <summary>
        /// The optional tail is Pwr, CodeB, LivB. A caller that wants CodeB without Pwr must use
        /// named arguments, since positional arguments cannot skip Pwr.
        /// </summary>
        [DispId(1610809627)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void WriteValidCode([In] int CodeA, [Out] [In] ref short LivA, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Out] [Optional] [In] ref int CodeB, [Out] [Optional] [In] ref short LivB);
        /// <summary>
        /// Twelve parameters. value1, value2, Ind and Srv are required; Code and value3 to Value8
        /// are optional ref strings that go as null BSTRs when omitted. value3 is lowercase while
        /// Value4 to Value8 are capitalised, and named arguments must match that case exactly.
        /// </summary>
        [DispId(1610809638)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        string MDT([In] [MarshalAs(UnmanagedType.BStr)] string Address, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string value1, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string value2, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Code, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string value3, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Value4, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Value5, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Value6, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Value7, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Value8);
        /// <summary>
        /// Value is a 32-bit int while Ind and Srv are ref shorts; Pwr is optional.
        /// </summary>
        [DispId(1610809647)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetOutPrx([In] int Value, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(1610809662)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool WY([In] [MarshalAs(UnmanagedType.BStr)] string Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Returns an unsigned byte, so the result is always between 0 and 255. The only argument
        /// is one input string.
        /// </summary>
        [DispId(1610809671)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        byte ByteDecode([In] [MarshalAs(UnmanagedType.BStr)] string CodeByte);
        /// <summary>
        /// Value is an input-only string, Ind and Srv round-trip, and Pwr is optional.
        /// </summary>
        [DispId(1610809680)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void CommandScene([In] [MarshalAs(UnmanagedType.BStr)] string Value, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind is input-only and Srv round-trips; there is no return value.
        /// </summary>
        [DispId(1610809681)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ReadDimmer([In] short Ind, [Out] [In] ref short Srv);
        /// <summary>
        /// Register is input-only and Value a ref short, so the component can overwrite the
        /// caller's value. Pwr is optional.
        /// </summary>
        [DispId(1610809682)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void WriteDimmer([In] short Register, [Out] [In] ref short Value, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Takes no arguments and returns nothing. Success is observable only as the absence of an
        /// exception; the same applies to StartWorkstation.
        /// </summary>
        [DispId(1610809691)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void StartServer();
        [DispId(1610809692)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void StartWorkstation();
        /// <summary>
        /// ISActive is a ref bool that crosses as VARIANT_BOOL, so the component can set it
        /// alongside the int retval. The caller must pass a bool variable, not a constant.
        /// </summary>
        [DispId(1610809693)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int SerchApp([In] [MarshalAs(UnmanagedType.BStr)] string myName, [Out] [In] ref bool ISActive);
        /// <summary>
        /// lForm is marshaled as an IDispatch pointer, so the object passed must be one the runtime
        /// can expose to COM through IDispatch. Because it is ref, the component can also hand back
        /// a different object in its place.
        /// </summary>
        [DispId(1610809719)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void LockMouse([Out] [In] [MarshalAs(UnmanagedType.IDispatch)] ref object lForm);
        /// <summary>
        /// Takes no arguments. The object passed to LockMouse is not supplied again here.
        /// </summary>
        [DispId(1610809720)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void UnlockMouse();
        /// <summary>
        /// Flag is an input-only short, Srv round-trips and Value is optional. The bool result
        /// converts from VARIANT_BOOL.
        /// </summary>
        [DispId(1610809737)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool Ext_Process_Flag([In] short Flag, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// Value is an input-only string; Ind, Srv and the optional Pwr follow the common trailing
        /// pattern.
        /// </summary>
        [DispId(1610809746)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void WriteEnabledCnfDSP([In] [MarshalAs(UnmanagedType.BStr)] string Value, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Same shape as WriteEnabledCnfDSP, with the input string named Code.
        /// </summary>
        [DispId(1610809747)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void WriteDSPSetting([In] [MarshalAs(UnmanagedType.BStr)] string Code, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Id takes the place that Ind holds in most members, and Value is optional. A named call
        /// must use Id.
        /// </summary>
        [DispId(1610809756)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void MultimediaPlayer([In] [MarshalAs(UnmanagedType.BStr)] string Cmd, [Out] [In] ref short Id, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// All four strings after key are required refs, and the string result is the retval. Each
        /// ref string is round-tripped through a fresh BSTR.
        /// </summary>
        [DispId(1610809758)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        string IntSyswin([In] short key, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string name1, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string name2, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string nameValue, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// Ind is input-only, Srv round-trips, and the string comes from the retval. CounterIn2 and
        /// CounterIn3 have the same signature.
        /// </summary>
        [DispId(1610809768)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        string CounterIn1([In] short Ind, [Out] [In] ref short Srv);
        /// <summary>
        /// Same signature as CounterIn1; only the DispId and slot differ.
        /// </summary>
        [DispId(1610809769)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        string CounterIn2([In] short Ind, [Out] [In] ref short Srv);
        /// <summary>
        /// Same signature as CounterIn1 and CounterIn2.
        /// </summary>
        [DispId(1610809770)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        string CounterIn3([In] short Ind, [Out] [In] ref short Srv);
        /// <summary>
        /// Takes the same Ind and Srv arguments as the CounterIn members but returns nothing.
        /// </summary>
        [DispId(1610809771)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ReadCounter([In] short Ind, [Out] [In] ref short Srv);
        /// <summary>
        /// No arguments; the result is a returned BSTR converted to a managed string.
        /// </summary>
        [DispId(1610809772)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        string ObjVersion();
        /// <summary>
        /// Value carries a DefaultParameterValue while Code has none, so the two are filled
        /// differently when a caller omits them. The compiler copies DefaultParameterValue
        /// constants into each call site, so changing one here affects only callers recompiled
        /// against this declaration.
        /// </summary>
        [DispId(1610809787)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int DTHP([In] [MarshalAs(UnmanagedType.BStr)] string Address, [Out] [In] ref short NumReg, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Value, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Address is a short while Ind and Srv round-trip. The return type is Flag, marshaled
        /// according to that type's own declaration.
        /// </summary>
        [DispId(1610809788)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        Flag HP_ReadIO([In] short Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv);
        /// <summary>
        /// Root, key, Section and nameValue are required refs. Value is optional with a non-empty
        /// default, which the compiler copies into each caller that omits it.
        /// </summary>
        [DispId(1610809798)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        string XML([In] [MarshalAs(UnmanagedType.BStr)] string Registry, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string Root, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string key, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string Section, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string nameValue, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("*")] ref string Value);
        /// <summary>
        /// Buffer is an int and the result a 32-bit float, with the same seven-digit precision
        /// limit as TaskTime.
        /// </summary>
        [DispId(1610809817)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        float BufferCount([In] int Buffer, [Out] [In] ref short Ind, [Out] [In] ref short Srv);
        /// <summary>
        /// Pause uses a C# default of 10, copied into each call site at compile time. CallFilter()
        /// therefore sends 10 from callers built against this declaration.
        /// </summary>
        [DispId(1610809819)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void CallFilter([In] int Pause = 10);
        /// <summary>
        /// Index is input-only; Ind and Srv round-trip and Pwr is optional.
        /// </summary>
        [DispId(1610809830)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ReadDaikinMode([In] short Index, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Command is an int and Value a ref string, so the component can return text through the
        /// caller's variable. Ind and Srv round-trip.
        /// </summary>
        [DispId(1610809841)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void HP_ReadConfiguration([In] int Command, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Out] [In] ref short Ind, [Out] [In] ref short Srv);
        /// <summary>
        /// Same leading arguments as HP_ReadConfiguration plus a required Pwr. None of its
        /// arguments can be omitted.
        /// </summary>
        [DispId(1610809842)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void HP_WriteConfiguration([In] int Command, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// DayWeek is input-only while Master, Node, Ind and Srv are ref shorts in that order.
        /// </summary>
        [DispId(1610809843)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void HP_ReadChrono([In] short DayWeek, [Out] [In] ref short Master, [Out] [In] ref short Node, [Out] [In] ref short Ind, [Out] [In] ref short Srv);
        /// <summary>
        /// Fifteen parameters: Hour1 to Hour8 are eight same-typed shorts in sequence, between
        /// Group and DayWeek. A positional call that shifts one argument still compiles, so named
        /// arguments protect the order.
        /// </summary>
        [DispId(1610809844)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void HP_WriteChrono([In] short Master, [Out] [In] ref short Node, [Out] [In] ref short Group, [Out] [In] ref short Hour1, [Out] [In] ref short Hour2, [Out] [In] ref short Hour3, [Out] [In] ref short Hour4, [Out] [In] ref short Hour5, [Out] [In] ref short Hour6, [Out] [In] ref short Hour7, [Out] [In] ref short Hour8, [Out] [In] ref short DayWeek, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// IS_Slave is a ref bool crossing as VARIANT_BOOL. MasterIO and SlaveIO are inserted ahead
        /// of ResetOneInput's Ind, Srv and Pwr, and all arguments are required.
        /// </summary>
        [DispId(1610809845)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ResetOneInputIO([In] short Num_Inp, [Out] [In] ref short MasterIO, [Out] [In] ref short SlaveIO, [Out] [In] ref bool IS_Slave, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Mode is a byte, and Channel, Value, Delay1 and Delay2 are ref shorts. Attended is
        /// optional and sends false when omitted. Pwr carries a compile-time default copied into
        /// callers.
        /// </summary>
        [DispId(1610809856)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DMX_SetValue([In] byte Mode, [Out] [In] ref short Channel, [Out] [In] ref short Value, [Out] [In] ref short Delay1, [Out] [In] ref short Delay2, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [In] [Optional] ref bool Attended, [Out] [In] [MarshalAs(UnmanagedType.BStr)] [Optional] [DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Takes the same Mode, Channel, Ind and Srv arguments as DMX_ReadDefaultValue; the two
        /// differ only by DispId and slot.
        /// </summary>
        [DispId(1610809857)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DMX_ReadValue([In] byte Mode, [Out] [In] ref short Channel, [Out] [In] ref short Ind, [Out] [In] ref short Srv);
        [DispId(1610809858)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DMX_ReadDefaultValue([In] byte Mode, [Out] [In] ref short Channel, [Out] [In] ref short Ind, [Out] [In] ref short Srv);
        /// <summary>
        /// Value is a ref byte here, while DMX_SetValue takes a ref short Value. A short must be
        /// cast to fit, and in an unchecked context anything above 255 wraps: 300 becomes 300 - 256
        /// = 44.
        /// </summary>
        [DispId(1610809859)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DMX_WriteDefaultValue([In] byte Mode, [Out] [In] ref short Channel, [Out] [In] ref byte Value, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [In] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind is input-only, Srv round-trips, and Pwr has a compile-time default.
        /// </summary>
        [DispId(1610809860)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DMX_Reset([In] short Ind, [Out] [In] ref short Srv, [Out] [In] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind is a ref int here, while most members take ref short Ind, so the caller's variable
        /// type must change accordingly. Data round-trips as a string.
        /// </summary>
        [DispId(1610809871)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void WriteValue([In] int XC_Code, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string Data, [Out] [In] ref int Ind, [Out] [In] ref short Srv, [Out] [In] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Same signature as WriteValue; the component can write into Data and Ind.
        /// </summary>
        [DispId(1610809872)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ReadValue([In] int XC_Code, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string Data, [Out] [In] ref int Ind, [Out] [In] ref short Srv, [Out] [In] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Takes one int and returns a Flag, with no Ind or Srv arguments.
        /// </summary>
        [DispId(1610809873)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        Flag WordDecode([In] int WordValue);
        /// <summary>
        /// Master defaults to 5 when omitted, a constant copied into each caller at compile time.
        /// Activity, VAddress and Svr are required refs; VAddress is an int.
        /// </summary>
        [DispId(1610809884)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Enabled_Phone([In] [MarshalAs(UnmanagedType.BStr)] string NPhone, [Out] [In] ref short Activity, [Out] [In] ref int VAddress, [Out] [In] ref short Svr, [Out] [Optional] [In] [DefaultParameterValue((short)5)] ref short Master, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// MasterHP is an optional ref bool here and in ReadGsmLog. It is an optional ref short in
        /// CheckPhone, ReadPhone and DeleteAllPhone, so the same name needs a different variable
        /// type depending on the member.
        /// </summary>
        [DispId(1610809885)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DeleteGsmLog([In] int Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr, [Out] [Optional] [In] ref bool MasterHP);
        /// <summary>
        /// NumLog is an optional ref int; callers that omit it send 65535, copied in at compile
        /// time. Pwr and MasterHP are optional as in DeleteGsmLog.
        /// </summary>
        [DispId(1610809886)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ReadGsmLog([In] int Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr, [Out] [Optional] [In] ref bool MasterHP, [Out] [Optional] [In] [DefaultParameterValue((int)65535)] ref int NumLog);
        /// <summary>
        /// Ind is a ref int and MasterHP an optional ref short that defaults to 0 when omitted.
        /// </summary>
        [DispId(1610809887)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void CheckPhone([In] [MarshalAs(UnmanagedType.BStr)] string NPhone, [Out] [In] ref int Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [DefaultParameterValue((short)0)] ref short MasterHP);
        /// <summary>
        /// Ind is input-only here, unlike CheckPhone, where it round-trips.
        /// </summary>
        [DispId(1610809888)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ReadPhone([In] int Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [DefaultParameterValue((short)0)] ref short MasterHP);
        /// <summary>
        /// Same shape as ReadPhone: an input-only int Ind, a required Srv and an optional short
        /// MasterHP.
        /// </summary>
        [DispId(1610809889)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DeleteAllPhone([In] int Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [DefaultParameterValue((short)0)] ref short MasterHP);
        /// <summary>
        /// MyMonth is an optional ref byte that sends 0 when omitted, while MyYear and RootData are
        /// optional ref strings that send null BSTRs.
        /// </summary>
        [DispId(1610809890)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Log_Show([In] [MarshalAs(UnmanagedType.BStr)] string NameFile, [Out] [In] [Optional] ref byte MyMonth, [Out] [In] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string MyYear, [Out] [In] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string RootData);
        /// <summary>
        /// Same as Send_SMS but with Ind inserted before Srv. Positional calls ported from Send_SMS
        /// must add that argument or they will not compile.
        /// </summary>
        [DispId(1610809898)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Send_SMS_HP([In] [MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Takes and returns an int, and each call still crosses into the component.
        /// </summary>
        [DispId(1610809909)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int WordToInteger([In] int Valore);
        /// <summary>
        /// Same int-to-int shape as WordToInteger. The lowercase t in the name must be matched
        /// exactly by callers.
        /// </summary>
        [DispId(1610809910)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int IntegertoWord([In] int Value);
        /// <summary>
        /// Adds TimeFrame between Activity and VAddress compared with Enabled_Phone, so positional
        /// arguments shift by one. Master again defaults to 5.
        /// </summary>
        [DispId(1610809921)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Enabled_PhonePass([In] [MarshalAs(UnmanagedType.BStr)] string NPhone, [Out] [In] ref short Activity, [Out] [In] ref short TimeFrame, [Out] [In] ref int VAddress, [Out] [In] ref short Svr, [Out] [In] [Optional] [DefaultParameterValue((short)5)] ref short Master, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind is a ref int here, unlike Set_Band's ref short Address. Pwr has a compile-time
        /// default.
        /// </summary>
        [DispId(1610809932)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Read_Band([In] short NBand, [Out] [In] ref int Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Same layout as Set_Fasce. StartHour and StopHour round-trip as strings, and Pwr is
        /// optional without a default, so it sends a null BSTR when omitted.
        /// </summary>
        [DispId(1610809933)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Set_Band([In] short NBand, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string StartHour, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string StopHour, [Out] [In] ref short Address, [Out] [In] ref short Svr, [Out] [In] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Master is input-only, while Line, Ballast and Value are ref shorts ahead of Ind and Srv.
        /// </summary>
        [DispId(1610809944)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DALI_OnOff_Ballast([In] short Master, [Out] [In] ref short Line, [Out] [In] ref short Ballast, [Out] [In] ref short Value, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Same as DALI_OnOff_Ballast with Group in place of Ballast.
        /// </summary>
        [DispId(1610809945)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DALI_OnOff_Group([In] short Master, [Out] [In] ref short Line, [Out] [In] ref short Group, [Out] [In] ref short Value, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// level and Fade are ref bytes here, so each holds 0 to 255 and wider values must be cast.
        /// Named calls must use the lowercase level.
        /// </summary>
        [DispId(1610809946)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DALI_Dimmer_Ballast([In] short Master, [Out] [In] ref short Line, [Out] [In] ref short Ballast, [Out] [In] ref byte level, [Out] [In] ref byte Fade, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Same as DALI_Dimmer_Ballast with Group in place of Ballast.
        /// </summary>
        [DispId(1610809947)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DALI_Dimmer_Group([In] short Master, [Out] [In] ref short Line, [Out] [In] ref short Group, [Out] [In] ref byte level, [Out] [In] ref byte Fade, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// SceneL1 and SceneL2 are passed as System.Array by ref, so the component can replace
        /// either array with a different one on return.
        /// </summary>
        [DispId(1610809948)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DALI_Go_To_Scene([In] short Master, [Out] [In] ref Array SceneL1, [Out] [In] ref Array SceneL2, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Ind is input-only and Srv round-trips, as in Status.
        /// </summary>
        [DispId(1610809949)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void HP_ReadStatusDALI([In] short Ind, [Out] [In] ref short Srv);
        /// <summary>
        /// All five arguments are refs, including Master and Node. Cmd is an int here, while
        /// SendFillPacked takes a ref short Cmd. PacWrite crosses as VARIANT_BOOL.
        /// </summary>
        [DispId(1610809968)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        string FillPacket([Out] [In] ref short Master, [Out] [In] ref short Node, [Out] [In] ref bool PacWrite, [Out] [In] ref int Cmd, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string subCmd);
        /// <summary>
        /// Value is a ref int while Zone, Ind and Srv are ref shorts. Pwr has a compile-time
        /// default.
        /// </summary>
        [DispId(1610809979)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Set_Digital_AV([In] short Master, [Out] [In] ref short Zone, [Out] [In] ref int Value, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// The read counterpart drops Value and Pwr but keeps Master input-only and Zone by ref.
        /// </summary>
        [DispId(1610809980)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Read_Digital_AV([In] short Master, [Out] [In] ref short Zone, [Out] [In] ref short Ind, [Out] [In] ref short Srv);
        /// <summary>
        /// Command is a ref short between Zone and Value; Value is a ref int.
        /// </summary>
        [DispId(1610809981)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Set_Analog_AV([In] short Master, [Out] [In] ref short Zone, [Out] [In] ref short Command, [Out] [In] ref int Value, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Same as Set_Analog_AV without Value and Pwr.
        /// </summary>
        [DispId(1610809982)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Read_Analog_AV([In] short Master, [Out] [In] ref short Zone, [Out] [In] ref short Command, [Out] [In] ref short Ind, [Out] [In] ref short Srv);
        /// <summary>
        /// Scenery is a ref short ahead of Ind and Srv.
        /// </summary>
        [DispId(1610809983)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Set_Scenery_AV([In] short Master, [Out] [In] ref short Scenery, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// IR_Command is a System.Array passed by ref, so the component can return a different
        /// array.
        /// </summary>
        [DispId(1610809984)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void IR_Command_AV([In] short Master, [Out] [In] ref Array IR_Command, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Master is input-only and Pwr has a compile-time default.
        /// </summary>
        [DispId(1610809995)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Reset_AV([In] short Master, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Returns an int from a short CPU_Address and also round-trips Master and Node, so the
        /// component can report them through the caller's variables.
        /// </summary>
        [DispId(1610810011)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int VirtualCpu_Address([In] short CPU_Address, [Out] [In] ref short Master, [Out] [In] ref short Node, [Out] [In] ref short Srv);
        /// <summary>
        /// Value is an optional by-value string with a compile-time default, and Code is an
        /// optional ref string. The bool result converts from VARIANT_BOOL.
        /// </summary>
        [DispId(1610810014)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool StandbySvr([In] [Optional] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] string Value, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Ind is input-only, Srv round-trips, and there is no return value.
        /// </summary>
        [DispId(1610810025)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Status([In] short Ind, [Out] [In] ref short Srv);
        /// <summary>
        /// Bit is a ref byte and Value a ref bool crossing as VARIANT_BOOL. Register is an int and
        /// the int result is the retval.
        /// </summary>
        [DispId(1610810041)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int WriteBit([In] int Register, [Out] [In] ref byte Bit, [Out] [In] ref bool Value, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Cmd is a ref short here, while FillPacket takes a ref int Cmd. SendWrite crosses as
        /// VARIANT_BOOL, and Pwr has a compile-time default copied into each caller that omits it.
        /// </summary>
        [DispId(1610810055)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SendFillPacked([In] short Master, [Out] [In] ref short Node, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [In] ref short Cmd, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string subCmd, [Out] [In] ref bool SendWrite, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("pippo")] ref string Pwr);
        /// <summary>
        /// Master is input-only; Node, Ind and Srv round-trip and Pwr has a compile-time default.
        /// </summary>
        [DispId(1610810066)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SendEnabled([In] short Master, [Out] [In] ref short Node, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Subject and Msg both round-trip, so the component can rewrite either. Attachment has a
        /// default value while Pwr does not, so the two are filled differently when omitted.
        /// </summary>
        [DispId(1610810084)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Service_Email([In] [MarshalAs(UnmanagedType.BStr)] string Address, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string Subject, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Attachment, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// NBand is a ref short here, while Read_Band takes NBand by value.
        /// </summary>
        [DispId(1610810095)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Read_BandPhonePass([In] short Master, [Out] [In] ref short NBand, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Hours and minutes go as four separate ref strings, StartHour, StartMinute, StopHour,
        /// StopMinute, in that order. A positional call that swaps two of them still compiles, so
        /// named arguments are the safer form.
        /// </summary>
        [DispId(1610810096)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Set_BandPhonePass([In] short Master, [Out] [In] ref short NBand, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string StartHour, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string StopHour, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [Optional] [In] [MarshalAs(UnmanagedType.BStr)] [DefaultParameterValue("")] ref string Pwr);
    }
}
