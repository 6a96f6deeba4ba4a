/*
 * Declares the managed view of a COM dispatch interface so .NET code can call methods on a COM
 * object, with no managed implementation behind any member. Each call is forwarded by the
 * runtime's COM interop to that object. Values cross the boundary by the rules in the attributes:
 * strings as BSTR, object returns as VARIANT, bool as VARIANT_BOOL, and most arguments by
 * reference in both directions. Many members share one calling shape: a target index, a short
 * status or server argument, and an optional Pwr string, each passed by reference. No member sets
 * PreserveSig, so a failing HRESULT surfaces as a managed exception rather than as a return value.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace Drive_Xcomm
{
    /// <summary>
    /// The GUID is the interface identifier the runtime asks for when a COM object is cast to this
    /// type; if the object does not expose it, the cast throws InvalidCastException. No
    /// InterfaceType is given, so the interface is treated as dual and its members map to vtable
    /// slots after IDispatch's, in declaration order. Reordering, inserting or removing members
    /// shifts those slots, and calls then land on the wrong COM method. FHidden only marks the type
    /// as hidden in type library browsers.
    /// </summary>
    [Guid("68C9F915-C0AB-467A-A598-F861BA4C99C3")]
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface XComm___v0
    {
        /// <summary>
        /// The getter and setter must share one DispId because late-bound callers address the
        /// property as a whole by that id, not its separate accessors. The value crosses as a
        /// VARIANT_BOOL in both directions.
        /// </summary>
        [DispId(1745027072)]
        bool DisabledServer { [DispId(1745027072)] [MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1745027072)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        /// <summary>
        /// NCard goes in by value, while Activity, VAddress and Svr are in/out, so the variables
        /// passed there may hold different values after the call. When the optional Pwr and Delay
        /// are omitted, the compiler passes a temporary holding null or 0, and any value written
        /// back to it is discarded.
        /// </summary>
        [DispId(1610809350)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_Card([In] int NCard, [In][Out] ref short Activity, [In][Out] ref int VAddress, [In][Out] ref short Svr, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In][Out][Optional] ref short Delay);

        /// <summary>
        /// VAddress is an int passed by value here, the same width as in Enabled_Card. Svr is the
        /// only value copied back to the caller.
        /// </summary>
        [DispId(1610809351)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadCard([In] int VAddress, [In][Out] ref short Svr, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes no arguments and returns the COM method's VARIANT_BOOL converted to bool. Any
        /// state the result depends on is held by the COM object, not by this interface.
        /// </summary>
        [DispId(1610809352)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ConnectSRV();

        /// <summary>
        /// Same shape as ConnectSRV but a distinct DispId and vtable slot, so the two reach
        /// different COM methods.
        /// </summary>
        [DispId(1610809353)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ConnectWS();

        /// <summary>
        /// Only PhoneNumber is input-only. Msg, Srv and Pwr are required in/out references, so
        /// callers pass variables, or rely on C#'s COM ref omission, which copies the value into a
        /// temporary and drops anything written back.
        /// </summary>
        [DispId(1610809359)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Send_SMS([In][MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same parameter layout as Send_SMS, with the first string naming a different kind of
        /// destination.
        /// </summary>
        [DispId(1610809360)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Send_E_Mail([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same parameter layout as Send_SMS and Send_E_Mail; only the DispId and slot differ.
        /// </summary>
        [DispId(1610809361)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Send_Fax([In][MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// The return is a VARIANT converted to object, so its runtime type is whatever the COM
        /// method stores and callers must check or cast it. When Voice is omitted, 0 is passed.
        /// </summary>
        [DispId(1610809367)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object LocalVoice([In][MarshalAs(UnmanagedType.BStr)] string Msg, [In][Out][Optional] ref short Voice);

        /// <summary>
        /// Shares LocalVoice's signature and VARIANT return and differs only in the COM method
        /// reached.
        /// </summary>
        [DispId(1610809368)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object VoiceOnTheNet([In][MarshalAs(UnmanagedType.BStr)] string Msg, [In][Out][Optional] ref short Voice);

        /// <summary>
        /// Port is an int passed by reference, so a literal needs C#'s ref omission or a variable.
        /// The result is again a VARIANT boxed as object. Srv is optional and 0 when left out.
        /// </summary>
        [DispId(1610809375)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object WriteSocket([In][MarshalAs(UnmanagedType.BStr)] string IP, [In][Out] ref int Port, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out][Optional] ref short Srv);

        /// <summary>
        /// The argument and the result both travel as BSTRs. The marshaller frees the returned BSTR
        /// after copying it into the managed string.
        /// </summary>
        [DispId(1610809382)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SendPassword([In][MarshalAs(UnmanagedType.BStr)] string Pass);

        /// <summary>
        /// VAddress is a short here, unlike the int taken by ReadCard, ReadLogCard and
        /// DeleteAllMemoryAux, so values above 32767 cannot be passed.
        /// </summary>
        [DispId(1610809389)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadNumTransAux([In] short VAddress, [In][Out] ref short Srv);

        /// <summary>
        /// Srv is a ref int in this member and in DeleteAllMemoryAux, while most members use ref
        /// short, so a short variable cannot be passed here with ref.
        /// </summary>
        [DispId(1610809390)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadLogCard([In] int VAddress, [In][Out] ref int Srv);

        /// <summary>
        /// Pwr is required here, not optional, so every call must supply a string along with the
        /// int Srv reference.
        /// </summary>
        [DispId(1610809391)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteAllMemoryAux([In] int VAddress, [In][Out] ref int Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// A parameterless query returning a 16-bit value. The interface imposes no range on it
        /// beyond that of short.
        /// </summary>
        [DispId(1610809399)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short MaxSrv();

        /// <summary>
        /// Same shape as MaxSrv and MaxEny, but a separate COM method.
        /// </summary>
        [DispId(1610809400)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short MaxPlc();

        /// <summary>
        /// Ind goes in by value and Srv by reference. The int result comes back as the return
        /// value, not through an argument.
        /// </summary>
        [DispId(1610809401)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int PlcType([In] short Ind, [In][Out] ref short Srv);

        [DispId(1610809402)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int DT([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional] ref bool ShortDt, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Address is a short by value, unlike the string-addressed members around it. Value and
        /// Code are optional and pass null when omitted, yet still receive any string written back
        /// when variables are given.
        /// </summary>
        [DispId(1610809403)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK0([In] short Address, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Takes the same parameter layout as PLC_OUT and returns the COM method's VARIANT_BOOL as
        /// bool.
        /// </summary>
        [DispId(1610809406)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool PLC_IN([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

        /// <summary>
        /// Identical signature to PLC_IN, so swapping the two calls still compiles and only the
        /// DispId tells them apart.
        /// </summary>
        [DispId(1610809407)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool PLC_OUT([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

        [DispId(1610809410)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool WR([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

        [DispId(1610809411)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int SV([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

        [DispId(1610809412)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int EV([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

        /// <summary>
        /// Unlike WK0, this member has no Srv argument, so only Address and the two optional
        /// strings reach the COM method.
        /// </summary>
        [DispId(1610809413)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK1([In] short Address, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

        [DispId(1610809414)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool MX([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

        [DispId(1610809415)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool MY([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

        [DispId(1610809416)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool IH([In] short Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

        [DispId(1610809417)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool OH([In] short Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

        [DispId(1610809420)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool WL([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// The optional ShortDt is a bool reference that passes false when omitted and marshals as
        /// VARIANT_BOOL. Value and Code pass null when omitted.
        /// </summary>
        [DispId(1610809421)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int LDT([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional] ref bool ShortDt, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

        [DispId(1610809422)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool K0([In] short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

        [DispId(1610809423)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool K1([In] short Ind, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Both optional strings are in/out, so a call can get data back through Value or Code as
        /// well as through the returned BSTR.
        /// </summary>
        [DispId(1610809439)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DataPoint([In][MarshalAs(UnmanagedType.BStr)] string Point, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// A single BSTR goes in and a BSTR comes back. There is no Srv or Pwr argument.
        /// </summary>
        [DispId(1610809455)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string Send_Log([In][MarshalAs(UnmanagedType.BStr)] string Msg);

        /// <summary>
        /// A parameterless short query like MaxSrv and MaxPlc.
        /// </summary>
        [DispId(1610809463)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short MaxEny();

        /// <summary>
        /// Ind by value, Srv by reference, and the result returned as a BSTR string.
        /// </summary>
        [DispId(1610809472)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EnergyData([In] short Ind, [In][Out] ref short Srv);

        /// <summary>
        /// The string Value is input-only here, while Ind and Srv are references. Code is optional
        /// and null when left out.
        /// </summary>
        [DispId(1610809473)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string AuxEnergy([In][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Address goes in by value and a short comes back. VirtualAddress takes a short named
        /// CPU_Address and returns an int instead.
        /// </summary>
        [DispId(1610809474)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short CPU_Address([In] short Address, [In][Out] ref short Srv);

        /// <summary>
        /// Takes four required and two optional string references. The short result is separate
        /// from whatever strings the method writes back into them.
        /// </summary>
        [DispId(1610809482)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short Local_card([In][MarshalAs(UnmanagedType.BStr)] string Num_card, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string level, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Data, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Ora, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string XData1, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string XData2);

        /// <summary>
        /// Parameter types match Set_Band exactly: a by-value short, two string references, Address
        /// and Svr as short references, and an optional Pwr. Only the DispId separates the two.
        /// </summary>
        [DispId(1610809483)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Fasce([In] short Num_Fascia, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Fine, [In][Out] ref short Address, [In][Out] ref short Svr, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Code is an int by value. Data is an optional string reference that is null when omitted.
        /// </summary>
        [DispId(1610809491)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Busy([In] int Code, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Data);

        /// <summary>
        /// NameFile goes in only. Srv is optional here and passes 0 when left out.
        /// </summary>
        [DispId(1610809492)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FrameCapture([In][MarshalAs(UnmanagedType.BStr)] string NameFile, [In][Out][Optional] ref short Srv);

        /// <summary>
        /// NameFile is in/out here, unlike in FrameCapture, so the string variable passed may be
        /// replaced after the call.
        /// </summary>
        [DispId(1610809493)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void VideoCapture([In] short TimeRecorder, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In][Out][Optional] ref short Srv);

        /// <summary>
        /// Value is a short, so managed callers are limited to -32768..32767. Srv is optional and
        /// defaults to 0.
        /// </summary>
        [DispId(1610809494)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetUpperLimit([In] short Value, [In][Out][Optional] ref short Srv);

        /// <summary>
        /// Mirrors SetUpperLimit in shape and limits, at its own DispId.
        /// </summary>
        [DispId(1610809495)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetLowerLimit([In] short Value, [In][Out][Optional] ref short Srv);

        /// <summary>
        /// Destination is an int by value. NameFile is an in/out string that the call may
        /// overwrite.
        /// </summary>
        [DispId(1610809496)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void MyVideo([In] int Destination, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In][Out][Optional] ref short Srv);

        /// <summary>
        /// Returns an int from a by-value short. Srv is copied back after the call.
        /// </summary>
        [DispId(1610809502)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int VirtualAddress([In] short CPU_Address, [In][Out] ref short Srv);

        /// <summary>
        /// The result is a single-precision float, so callers needing double precision widen it
        /// after the call.
        /// </summary>
        [DispId(1610809507)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        float TaskTime([In] int Process, [In][Out] ref short Srv);

        /// <summary>
        /// Command goes in as a BSTR and the reply comes back as a BSTR, with no status reference.
        /// </summary>
        [DispId(1610809508)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnf([In][MarshalAs(UnmanagedType.BStr)] string Command);

        /// <summary>
        /// Address is a short by value, with Ind and Srv as references, and the result is returned
        /// as a BSTR.
        /// </summary>
        [DispId(1610809521)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MSV([In] short Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

        /// <summary>
        /// Extends MSV's parameters with optional Value and Code strings, both null when omitted.
        /// </summary>
        [DispId(1610809522)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MEV([In] short Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Pwr is required here, so calls without a password string do not compile.
        /// </summary>
        [DispId(1610809530)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetInput([In] short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// ValueLed goes in by value, while ValueBuzzer is an in/out short, so its variable may
        /// change after the call. Pwr is required.
        /// </summary>
        [DispId(1610809538)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetLedPRX([In] short ValueLed, [In][Out] ref short ValueBuzzer, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Num_Inp by value, then Ind, Srv and a required Pwr by reference.
        /// </summary>
        [DispId(1610809546)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetOneInput([In] short Num_Inp, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Value is an input string and TimeOFF a short reference. Pwr is optional and null when
        /// omitted.
        /// </summary>
        [DispId(1610809554)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPBuzzer([In][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out] ref short TimeOFF, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Identical signature to WriteDSPBuzzer, so only the member name and DispId decide which
        /// COM method runs.
        /// </summary>
        [DispId(1610809555)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPBackLight([In][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out] ref short TimeOFF, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Eight of the ten parameters are ref short in a fixed order, so swapped arguments still
        /// compile. The order must match the COM method's, and named arguments guard against
        /// mix-ups.
        /// </summary>
        [DispId(1610809556)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DSPWriteMsg([In][MarshalAs(UnmanagedType.BStr)] string Msg, [In][Out] ref short Num_Line, [In][Out] ref short LineMode, [In][Out] ref short BuzzMode, [In][Out] ref short BuzzTime, [In][Out] ref short LedMode, [In][Out] ref short LedTime, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// MsgL1 goes in by value, but MsgL2 and MsgL3 are references that can be rewritten. Unlike
        /// DSPWriteMsg, there is no Num_Line argument.
        /// </summary>
        [DispId(1610809557)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DSPWrite3Msg([In][MarshalAs(UnmanagedType.BStr)] string MsgL1, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In][Out] ref short LineMode, [In][Out] ref short BuzzMode, [In][Out] ref short BuzzTime, [In][Out] ref short LedMode, [In][Out] ref short LedTime, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Adds a fourth line reference to DSPWrite3Msg's layout and otherwise keeps the same
        /// trailing shorts and optional Pwr.
        /// </summary>
        [DispId(1610809558)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DSPWrite4Msg([In][MarshalAs(UnmanagedType.BStr)] string MsgL1, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In][Out] ref short LineMode, [In][Out] ref short BuzzMode, [In][Out] ref short BuzzTime, [In][Out] ref short LedMode, [In][Out] ref short LedTime, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind by value, Srv by reference, and an optional Pwr that is null when omitted.
        /// </summary>
        [DispId(1610809559)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDisplay([In] short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Button goes in by value, ahead of the usual Ind, Srv and optional Pwr.
        /// </summary>
        [DispId(1610809567)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetButtonDSP([In] short Button, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Command is input-only, and the optional Value is an in/out string that is null when
        /// omitted. The result comes back as a BSTR.
        /// </summary>
        [DispId(1610809584)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfAux([In][MarshalAs(UnmanagedType.BStr)] string Command, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Same signature as SysCnfAux, at a separate DispId.
        /// </summary>
        [DispId(1610809585)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfPlc([In][MarshalAs(UnmanagedType.BStr)] string Command, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Takes one input string and returns nothing, so failure shows only as an exception.
        /// </summary>
        [DispId(1610809586)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ProcessName([In][MarshalAs(UnmanagedType.BStr)] string Name);

        /// <summary>
        /// WordOut is a required string reference, so the caller's string can be replaced after the
        /// call.
        /// </summary>
        [DispId(1610809594)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetAllOutput([In][Out][MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Code is an int by value. Value and Pwr are both optional strings, null when omitted.
        /// </summary>
        [DispId(1610809595)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SubCode([In] int Code, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Value is a short by value, followed by the usual Ind, Srv and optional Pwr.
        /// </summary>
        [DispId(1610809596)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadLogCassaforte([In] short Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// CardNum and the optional Data1 and Data2 are int references, and omitted ones pass 0.
        /// Level and Timeframes are shorts. The returned BSTR is separate from any values written
        /// back into these references.
        /// </summary>
        [DispId(1610809618)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WriteCard([In] int CodeImp, [In][Out] ref int CardNum, [In][Out] ref short level, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In][Out] ref short Timeframes, [In][Out][Optional] ref int Data1, [In][Out][Optional] ref int Data2);

        /// <summary>
        /// CodeB and LivB come after the optional Pwr, so positional callers must supply Pwr to
        /// reach them, or use named arguments. Omitted ones pass 0.
        /// </summary>
        [DispId(1610809627)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteValidCode([In] int CodeA, [In][Out] ref short LivA, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In][Out][Optional] ref int CodeB, [In][Out][Optional] ref short LivB);

        /// <summary>
        /// Value1 and value2 are required string references, and value3 through Value8 are optional
        /// and null when omitted. Their names differ in case, which matters when using named
        /// arguments.
        /// </summary>
        [DispId(1610809638)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MDT([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string value1, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string value2, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string value3, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value4, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value5, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value6, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value7, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value8);

        /// <summary>
        /// Value is an int by value. Pwr is optional.
        /// </summary>
        [DispId(1610809647)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetOutPrx([In] int Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809662)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool WY([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Turns a BSTR into a byte, so the managed result always lies in 0..255.
        /// </summary>
        [DispId(1610809671)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        byte ByteDecode([In][MarshalAs(UnmanagedType.BStr)] string CodeByte);

        /// <summary>
        /// Value is an input string, followed by Ind, Srv and an optional Pwr.
        /// </summary>
        [DispId(1610809680)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CommandScene([In][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind by value and Srv by reference. Any data read is not returned through this signature.
        /// </summary>
        [DispId(1610809681)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDimmer([In] short Ind, [In][Out] ref short Srv);

        /// <summary>
        /// Register goes in by value, while Value is a short reference that the call may overwrite.
        /// </summary>
        [DispId(1610809682)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDimmer([In] short Register, [In][Out] ref short Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// No arguments and no result, so a failure shows only as an exception from the HRESULT.
        /// </summary>
        [DispId(1610809691)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void StartServer();

        /// <summary>
        /// Same parameterless shape as StartServer, at its own DispId.
        /// </summary>
        [DispId(1610809692)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void StartWorkstation();

        /// <summary>
        /// The int result comes back as the return value, and ISActive is a bool reference written
        /// back as VARIANT_BOOL.
        /// </summary>
        [DispId(1610809693)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int SerchApp([In][MarshalAs(UnmanagedType.BStr)] string myName, [In][Out] ref bool ISActive);

        /// <summary>
        /// LForm is marshalled as an IDispatch pointer, so the object passed must expose IDispatch.
        /// It is passed by reference, so the variable may be replaced by the callee.
        /// </summary>
        [DispId(1610809719)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void LockMouse([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object lForm);

        /// <summary>
        /// Parameterless counterpart to LockMouse.
        /// </summary>
        [DispId(1610809720)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void UnlockMouse();

        /// <summary>
        /// Flag is a short by value. The optional Value string is null when omitted, and the result
        /// returns as VARIANT_BOOL.
        /// </summary>
        [DispId(1610809737)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool Ext_Process_Flag([In] short Flag, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Value is an input string, followed by Ind, Srv and an optional Pwr.
        /// </summary>
        [DispId(1610809746)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteEnabledCnfDSP([In][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same layout as WriteEnabledCnfDSP, with the input string named Code.
        /// </summary>
        [DispId(1610809747)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPSetting([In][MarshalAs(UnmanagedType.BStr)] string Code, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Cmd is input-only, and Id and Srv are short references. Value is optional and null when
        /// omitted.
        /// </summary>
        [DispId(1610809756)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void MultimediaPlayer([In][MarshalAs(UnmanagedType.BStr)] string Cmd, [In][Out] ref short Id, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Key is a short by value, and all four strings are required references. The reply returns
        /// as a BSTR.
        /// </summary>
        [DispId(1610809758)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IntSyswin([In] short key, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string name1, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string name2, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Ind by value, Srv by reference, and a BSTR result. CounterIn2 and CounterIn3 share this
        /// exact signature.
        /// </summary>
        [DispId(1610809768)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn1([In] short Ind, [In][Out] ref short Srv);

        [DispId(1610809769)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn2([In] short Ind, [In][Out] ref short Srv);

        [DispId(1610809770)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn3([In] short Ind, [In][Out] ref short Srv);

        /// <summary>
        /// Same arguments as the CounterIn members but returns nothing.
        /// </summary>
        [DispId(1610809771)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadCounter([In] short Ind, [In][Out] ref short Srv);

        /// <summary>
        /// Parameterless and returns a BSTR.
        /// </summary>
        [DispId(1610809772)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ObjVersion();

        /// <summary>
        /// Value has a default of "", so omitting it passes an empty string, while omitting Code
        /// passes null.
        /// </summary>
        [DispId(1610809787)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int DTHP([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short NumReg, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Returns a Flag by value from a short Address plus Ind and Srv references. WordDecode
        /// returns the same type.
        /// </summary>
        [DispId(1610809788)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        Flag HP_ReadIO([In] short Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

        /// <summary>
        /// The four strings after Registry are required references. Value defaults to "*" when
        /// omitted.
        /// </summary>
        [DispId(1610809798)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string XML([In][MarshalAs(UnmanagedType.BStr)] string Registry, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Root, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string key, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Section, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In][Out][Optional][DefaultParameterValue("*")][MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Buffer is an int by value, and the count returns as a single-precision float.
        /// </summary>
        [DispId(1610809817)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        float BufferCount([In] int Buffer, [In][Out] ref short Ind, [In][Out] ref short Srv);

        /// <summary>
        /// Pause defaults to 10 when omitted. It and StandbySvr's Value are the only by-value
        /// parameters with defaults; all other defaults sit on references.
        /// </summary>
        [DispId(1610809819)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CallFilter([In] int Pause = 10);

        /// <summary>
        /// Index goes in by value, then Ind, Srv and an optional Pwr that is null when omitted.
        /// </summary>
        [DispId(1610809830)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDaikinMode([In] short Index, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Value is a required string reference. There is no Pwr, unlike HP_WriteConfiguration,
        /// which requires one.
        /// </summary>
        [DispId(1610809841)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadConfiguration([In] int Command, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out] ref short Ind, [In][Out] ref short Srv);

        /// <summary>
        /// Same leading parameters as HP_ReadConfiguration plus a required Pwr.
        /// </summary>
        [DispId(1610809842)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_WriteConfiguration([In] int Command, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// DayWeek by value, then Master, Node, Ind and Srv as short references.
        /// </summary>
        [DispId(1610809843)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadChrono([In] short DayWeek, [In][Out] ref short Master, [In][Out] ref short Node, [In][Out] ref short Ind, [In][Out] ref short Srv);

        /// <summary>
        /// Fifteen parameters: a by-value Master, thirteen ref shorts in fixed order and a required
        /// Pwr. Hour1 through Hour8 are easy to misplace positionally.
        /// </summary>
        [DispId(1610809844)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_WriteChrono([In] short Master, [In][Out] ref short Node, [In][Out] ref short Group, [In][Out] ref short Hour1, [In][Out] ref short Hour2, [In][Out] ref short Hour3, [In][Out] ref short Hour4, [In][Out] ref short Hour5, [In][Out] ref short Hour6, [In][Out] ref short Hour7, [In][Out] ref short Hour8, [In][Out] ref short DayWeek, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// IS_Slave is a bool reference written back as VARIANT_BOOL. Pwr is required.
        /// </summary>
        [DispId(1610809845)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetOneInputIO([In] short Num_Inp, [In][Out] ref short MasterIO, [In][Out] ref short SlaveIO, [In][Out] ref bool IS_Slave, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Mode is a byte by value. The optional Attended bool passes false when omitted, and Pwr
        /// passes "".
        /// </summary>
        [DispId(1610809856)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_SetValue([In] byte Mode, [In][Out] ref short Channel, [In][Out] ref short Value, [In][Out] ref short Delay1, [In][Out] ref short Delay2, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional] ref bool Attended, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Mode is a byte and Channel a short reference. DMX_ReadDefaultValue shares this signature
        /// exactly.
        /// </summary>
        [DispId(1610809857)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_ReadValue([In] byte Mode, [In][Out] ref short Channel, [In][Out] ref short Ind, [In][Out] ref short Srv);

        /// <summary>
        /// Same signature as DMX_ReadValue; only the DispId differs.
        /// </summary>
        [DispId(1610809858)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_ReadDefaultValue([In] byte Mode, [In][Out] ref short Channel, [In][Out] ref short Ind, [In][Out] ref short Srv);

        /// <summary>
        /// Value is a byte reference here, while DMX_SetValue takes a short, so values must fit
        /// 0..255.
        /// </summary>
        [DispId(1610809859)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_WriteDefaultValue([In] byte Mode, [In][Out] ref short Channel, [In][Out] ref byte Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Pwr defaults to "" when omitted.
        /// </summary>
        [DispId(1610809860)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_Reset([In] short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind is an int reference here, not short. ReadValue has the identical signature.
        /// </summary>
        [DispId(1610809871)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteValue([In] int XC_Code, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Data, [In][Out] ref int Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Data is an in/out string, so results can come back through it. Pwr defaults to "".
        /// </summary>
        [DispId(1610809872)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadValue([In] int XC_Code, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Data, [In][Out] ref int Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes an int by value and returns a Flag, like HP_ReadIO.
        /// </summary>
        [DispId(1610809873)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        Flag WordDecode([In] int WordValue);

        /// <summary>
        /// Master defaults to 5 when omitted, and Pwr after it is null when omitted.
        /// </summary>
        [DispId(1610809884)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_Phone([In][MarshalAs(UnmanagedType.BStr)] string NPhone, [In][Out] ref short Activity, [In][Out] ref int VAddress, [In][Out] ref short Svr, [In][Out][Optional][DefaultParameterValue((short)5)] ref short Master, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// The optional MasterHP is a bool that passes false when omitted. Pwr passes "".
        /// </summary>
        [DispId(1610809885)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteGsmLog([In] int Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In][Out][Optional] ref bool MasterHP);

        /// <summary>
        /// NumLog defaults to 65535 when omitted, and MasterHP here is a bool defaulting to false.
        /// </summary>
        [DispId(1610809886)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadGsmLog([In] int Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In][Out][Optional] ref bool MasterHP, [In][Out][Optional][DefaultParameterValue(65535)] ref int NumLog);

        /// <summary>
        /// MasterHP here is a short defaulting to 0, unlike the bool MasterHP of DeleteGsmLog and
        /// ReadGsmLog.
        /// </summary>
        [DispId(1610809887)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CheckPhone([In][MarshalAs(UnmanagedType.BStr)] string NPhone, [In][Out] ref int Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue((short)0)] ref short MasterHP);

        /// <summary>
        /// Ind is an int by value. MasterHP is an optional short that passes 0 when omitted.
        /// </summary>
        [DispId(1610809888)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadPhone([In] int Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue((short)0)] ref short MasterHP);

        /// <summary>
        /// Same signature as ReadPhone.
        /// </summary>
        [DispId(1610809889)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteAllPhone([In] int Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue((short)0)] ref short MasterHP);

        /// <summary>
        /// MyMonth is an optional byte that passes 0 when omitted. MyYear and RootData are optional
        /// strings that pass null.
        /// </summary>
        [DispId(1610809890)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Log_Show([In][MarshalAs(UnmanagedType.BStr)] string NameFile, [In][Out][Optional] ref byte MyMonth, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string MyYear, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string RootData);

        /// <summary>
        /// Compared with Send_SMS, this adds an Ind reference before Srv. Pwr remains required.
        /// </summary>
        [DispId(1610809898)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Send_SMS_HP([In][MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// An int goes in by value and an int comes back, with no status argument.
        /// </summary>
        [DispId(1610809909)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int WordToInteger([In] int Valore);

        /// <summary>
        /// Same by-value int shape as WordToInteger, at a separate DispId.
        /// </summary>
        [DispId(1610809910)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int IntegertoWord([In] int Value);

        /// <summary>
        /// Adds a TimeFrame reference to Enabled_Phone's layout. Master still defaults to 5.
        /// </summary>
        [DispId(1610809921)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_PhonePass([In][MarshalAs(UnmanagedType.BStr)] string NPhone, [In][Out] ref short Activity, [In][Out] ref short TimeFrame, [In][Out] ref int VAddress, [In][Out] ref short Svr, [In][Out][Optional][DefaultParameterValue((short)5)] ref short Master, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind is an int reference here. Pwr defaults to "".
        /// </summary>
        [DispId(1610809932)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Band([In] short NBand, [In][Out] ref int Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same types as Set_Fasce, with the two strings named StartHour and StopHour.
        /// </summary>
        [DispId(1610809933)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Band([In] short NBand, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In][Out] ref short Address, [In][Out] ref short Svr, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Master by value, with Line, Ballast, Value, Ind and Srv as short references.
        /// </summary>
        [DispId(1610809944)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_OnOff_Ballast([In] short Master, [In][Out] ref short Line, [In][Out] ref short Ballast, [In][Out] ref short Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same as DALI_OnOff_Ballast with Group in place of Ballast.
        /// </summary>
        [DispId(1610809945)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_OnOff_Group([In] short Master, [In][Out] ref short Line, [In][Out] ref short Group, [In][Out] ref short Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Level and Fade are byte references, so callers are limited to 0..255 for each.
        /// </summary>
        [DispId(1610809946)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Ballast([In] short Master, [In][Out] ref short Line, [In][Out] ref short Ballast, [In][Out] ref byte level, [In][Out] ref byte Fade, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same as DALI_Dimmer_Ballast with Group in place of Ballast.
        /// </summary>
        [DispId(1610809947)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Group([In] short Master, [In][Out] ref short Line, [In][Out] ref short Group, [In][Out] ref byte level, [In][Out] ref byte Fade, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Both Array references are marshalled as SAFEARRAYs, and the callee can replace either
        /// array in the caller's variable.
        /// </summary>
        [DispId(1610809948)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Go_To_Scene([In] short Master, [In][Out] ref Array SceneL1, [In][Out] ref Array SceneL2, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind by value and Srv by reference, with no result.
        /// </summary>
        [DispId(1610809949)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadStatusDALI([In] short Ind, [In][Out] ref short Srv);

        /// <summary>
        /// All five parameters are references, Master included. Cmd is an int here, while
        /// SendFillPacked takes a short Cmd. The result is a BSTR.
        /// </summary>
        [DispId(1610809968)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FillPacket([In][Out] ref short Master, [In][Out] ref short Node, [In][Out] ref bool PacWrite, [In][Out] ref int Cmd, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string subCmd);

        /// <summary>
        /// Value is an int reference. Pwr defaults to "".
        /// </summary>
        [DispId(1610809979)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Digital_AV([In] short Master, [In][Out] ref short Zone, [In][Out] ref int Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Master by value, with Zone, Ind and Srv as short references.
        /// </summary>
        [DispId(1610809980)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Digital_AV([In] short Master, [In][Out] ref short Zone, [In][Out] ref short Ind, [In][Out] ref short Srv);

        /// <summary>
        /// Adds a Command short to Set_Digital_AV's layout.
        /// </summary>
        [DispId(1610809981)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Analog_AV([In] short Master, [In][Out] ref short Zone, [In][Out] ref short Command, [In][Out] ref int Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Mirrors Set_Analog_AV without Value or Pwr.
        /// </summary>
        [DispId(1610809982)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Analog_AV([In] short Master, [In][Out] ref short Zone, [In][Out] ref short Command, [In][Out] ref short Ind, [In][Out] ref short Srv);

        /// <summary>
        /// Master by value, then the Scenery, Ind and Srv references.
        /// </summary>
        [DispId(1610809983)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Scenery_AV([In] short Master, [In][Out] ref short Scenery, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// IR_Command is a SAFEARRAY reference that the callee may replace.
        /// </summary>
        [DispId(1610809984)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void IR_Command_AV([In] short Master, [In][Out] ref Array IR_Command, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Master by value, Ind and Srv by reference, and Pwr defaulting to "".
        /// </summary>
        [DispId(1610809995)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Reset_AV([In] short Master, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Master and Node are references that may be rewritten. The int result comes back as the
        /// return value.
        /// </summary>
        [DispId(1610810011)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int VirtualCpu_Address([In] short CPU_Address, [In][Out] ref short Master, [In][Out] ref short Node, [In][Out] ref short Srv);

        /// <summary>
        /// Value is an input-only optional string that defaults to "". Code is an in/out optional
        /// that is null when omitted.
        /// </summary>
        [DispId(1610810014)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool StandbySvr([In][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Ind by value, Srv by reference, and no result.
        /// </summary>
        [DispId(1610810025)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Status([In] short Ind, [In][Out] ref short Srv);

        /// <summary>
        /// Bit is a byte reference and Value a bool reference written back as VARIANT_BOOL. The int
        /// result comes back as the return value.
        /// </summary>
        [DispId(1610810041)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int WriteBit([In] int Register, [In][Out] ref byte Bit, [In][Out] ref bool Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Cmd is a short here, unlike FillPacket's int. SendWrite is a bool reference.
        /// </summary>
        [DispId(1610810055)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SendFillPacked([In] short Master, [In][Out] ref short Node, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out] ref short Cmd, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In][Out] ref bool SendWrite, [In][Out][Optional][DefaultParameterValue("pippo")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Master by value and Node as a reference. Pwr defaults to "".
        /// </summary>
        [DispId(1610810066)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SendEnabled([In] short Master, [In][Out] ref short Node, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Subject and Msg are required references. Attachment passes "" when omitted and Pwr
        /// passes null.
        /// </summary>
        [DispId(1610810084)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Service_Email([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Subject, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Attachment, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Master by value and NBand as a short reference. Pwr defaults to "".
        /// </summary>
        [DispId(1610810095)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_BandPhonePass([In] short Master, [In][Out] ref short NBand, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Start and stop times are split into four separate hour and minute string references,
        /// unlike Set_Band's two.
        /// </summary>
        [DispId(1610810096)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_BandPhonePass([In] short Master, [In][Out] ref short NBand, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
    }
}
