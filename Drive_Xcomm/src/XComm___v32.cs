/*
 * Declares the managed view of a COM interface so that .NET code holding a wrapper for the native
 * object can call its members directly. No member has a body: the runtime forwards each call to
 * the COM object. On the way it converts arguments as the MarshalAs and In/Out attributes direct,
 * and it turns a failing HRESULT into an exception. Many members take Ind, Srv or Svr and Pwr by
 * reference, so the callee can overwrite the caller's variables. The declaration order fixes each
 * member's vtable slot and must match the native interface.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace Drive_Xcomm
{
    /// <summary>
    /// TypeLibType 16 is TypeLibTypeFlags.FHidden. ComImport with a Guid means the runtime builds
    /// no implementation; the Guid must equal the native IID, or the cast from the COM object fails
    /// with InvalidCastException. With no InterfaceType attribute the interface is treated as dual.
    /// Early-bound calls then use vtable slots in declaration order, while the DispIds serve
    /// late-bound IDispatch calls.
    /// </summary>
    [TypeLibType((short) 16)]
    [Guid("24419CE6-3ED3-49CF-9E5C-89D93CAA6E8B")]
    [ComImport]
    public interface XComm___v32
    {
        /// <summary>
        /// DisabledServer is the only property; its getter and setter share one DispId as a
        /// property get/put pair. In COM interop the bool crosses as VARIANT_BOOL (-1 true, 0
        /// false), and the marshaller converts both ways.
        /// </summary>
        [DispId(1745027072)]
        bool DisabledServer { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745027072)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1745027072)] [param: In] set; }

        /// <summary>
        /// NCard goes in by value. Activity, VAddress, Svr, Pwr and Delay go by reference, so the
        /// callee sees the caller's current values and may write new ones back. If C# omits the
        /// optional Pwr or Delay, the compiler passes a temporary holding null or 0, and anything
        /// written back to it is lost.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809350)]
        void Enabled_Card([In] int NCard, [In] [Out] ref short Activity, [In] [Out] ref int VAddress, [In] [Out] ref short Svr, [In] [Out] [MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr, [In] [Out] [Optional] ref short Delay);

        /// <summary>
        /// VAddress is an int passed by value here. Svr and the optional Pwr are in/out, so the
        /// caller's variables may change after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809351)]
        void ReadCard([In] int VAddress, [In] [Out] ref short Svr, [In] [Out] [MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);

        /// <summary>
        /// Returns a bool retval. A false result and a COMException from a failing HRESULT are
        /// separate outcomes, and a caller has to handle both.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809352)]
        bool ConnectSRV();

        /// <summary>
        /// Takes no arguments and has the same result shape as ConnectSRV: a bool, or an exception
        /// when the HRESULT fails.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809353)]
        bool ConnectWS();

        /// <summary>
        /// PhoneNumber is in-only, but Msg, Srv and Pwr are all required and in/out. A caller must
        /// supply all four, and the Msg string it holds may be replaced when the call returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809359)]
        void Send_SMS([In] [MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In] [Out] ref short Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Has the same four-argument shape as Send_SMS, with Address in-only; none of the
        /// by-reference arguments can be omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809360)]
        void Send_E_Mail([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In] [Out] ref short Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Has the same four-argument shape again. FaxNumber is the only argument the callee cannot
        /// write back into.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809361)]
        void Send_Fax([In] [MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In] [Out] ref short Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// The return is marshalled as a VARIANT, so the managed object's runtime type depends on
        /// what the callee stores. An empty VARIANT arrives as null, so callers should test the
        /// type before casting. Voice is optional and defaults to 0 when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809367)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object LocalVoice([In] [MarshalAs(UnmanagedType.BStr)] string Msg, [In] [Out] [Optional] ref short Voice);

        /// <summary>
        /// The signature is identical to LocalVoice and only the DispId differs, so swapping the
        /// two calls compiles without any warning.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809368)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object VoiceOnTheNet([In] [MarshalAs(UnmanagedType.BStr)] string Msg, [In] [Out] [Optional] ref short Voice);

        /// <summary>
        /// Port is a 32-bit int by reference and covers the full range 0 to 65535, which a short
        /// could not hold past 32767. The VARIANT result needs the same type check as LocalVoice;
        /// Srv may be omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809375)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object WriteSocket([In] [MarshalAs(UnmanagedType.BStr)] string IP, [In] [Out] ref int Port, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In] [Out] [Optional] ref short Srv);

        /// <summary>
        /// Pass crosses as an in-only BSTR. The returned BSTR is copied into a managed string and
        /// then freed by the marshaller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809382)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SendPassword([In] [MarshalAs(UnmanagedType.BStr)] string Pass);

        /// <summary>
        /// VAddress is a short here, whereas ReadCard takes an int. A value above 32767 must be
        /// narrowed explicitly by the caller and will not fit.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809389)]
        void ReadNumTransAux([In] short VAddress, [In] [Out] ref short Srv);

        /// <summary>
        /// Srv is a ref int here rather than the ref short used elsewhere. A ref argument must
        /// match the parameter type exactly, so a short variable will not compile.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809390)]
        void ReadLogCard([In] int VAddress, [In] [Out] ref int Srv);

        /// <summary>
        /// Srv is again a ref int, and Pwr is required, unlike the optional Pwr in ReadCard.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809391)]
        void DeleteAllMemoryAux([In] int VAddress, [In] [Out] ref int Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes no arguments and returns a signed 16-bit value in the range -32768 to 32767.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809399)]
        short MaxSrv();

        /// <summary>
        /// Has the same shape as MaxSrv: no arguments and a short result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809400)]
        short MaxPlc();

        /// <summary>
        /// Ind goes by value and Srv by reference; the result widens to a 32-bit int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809401)]
        int PlcType([In] short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Address is in-only while Ind and Srv must be short variables. ShortDt, Value and Code
        /// may be omitted, and then C# passes temporaries holding false, null and null, discarding
        /// whatever the callee writes back. ShortDt crosses as a VARIANT_BOOL pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809402)]
        int DT([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Optional] [Out] ref bool ShortDt, [In] [Optional] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Optional] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Address is a short by value here, not a string as in DT. The BSTR result is returned as
        /// a managed string, and Value and Code are optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809403)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK0([In] short Address, [In] [Out] ref short Srv, [In] [Optional] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Optional] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// PLC_IN and PLC_OUT have identical signatures and differ only by DispId. Mixing them up
        /// still compiles.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809406)]
        bool PLC_IN([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Both Ind and Srv are in/out, so the indexes the caller passes may come back changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809407)]
        bool PLC_OUT([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Takes the same first five parameters as DT without ShortDt and returns a VARIANT_BOOL
        /// converted to bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809410)]
        bool WR([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Optional] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Optional] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// The parameter list matches WR; only the return type differs, int instead of bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809411)]
        int SV([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Optional] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Optional] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Has no optional parameters: Address, Ind and Srv must all be supplied.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809412)]
        int EV([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Has the same shape as WK0 without Srv, so the callee has no Srv variable to write into.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809413)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK1([In] short Address, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Has the same shape as PLC_IN, with Address as an in-only BSTR and Ind and Srv by
        /// reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809414)]
        bool MX([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Adds the optional Value and Code strings to the MX shape; omitted strings arrive as
        /// null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809415)]
        bool MY([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Address here is a short by value rather than a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809416)]
        bool IH([In] short Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Has the same shape as IH plus the optional Value and Code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809417)]
        bool OH([In] short Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Its parameters match MY exactly, and only the DispId tells them apart.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809420)]
        bool WL([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Its parameter list matches DT exactly, including the optional ShortDt, while the DispId
        /// differs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809421)]
        int LDT([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Optional] [Out] ref bool ShortDt, [In] [Optional] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Optional] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Ind goes by value. Value and Code are the only optional arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809422)]
        bool K0([In] short Ind, [In] [Out] ref short Srv, [In] [Optional] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Optional] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Has the same shape as K0 without Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809423)]
        bool K1([In] short Ind, [In] [Optional] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Optional] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Point is in-only. The optional Value and Code may be rewritten, and the result is a
        /// managed copy of the returned BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809439)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DataPoint([In] [MarshalAs(UnmanagedType.BStr)] string Point, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Takes one in-only string and returns one string, with no by-reference arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809455)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string Send_Log([In] [MarshalAs(UnmanagedType.BStr)] string Msg);

        /// <summary>
        /// Takes no arguments and returns a short, like MaxSrv and MaxPlc.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809463)]
        short MaxEny();

        /// <summary>
        /// Ind goes by value and Srv by reference; the result is a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809472)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EnergyData([In] short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Value here is in-only, unlike the in/out Value elsewhere, and Code is the only optional
        /// argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809473)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string AuxEnergy([In] [MarshalAs(UnmanagedType.BStr)] string Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Returns a short. Its result fits directly into the short CPU_Address parameter of
        /// VirtualAddress and VirtualCpu_Address.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809474)]
        short CPU_Address([In] short Address, [In] [Out] ref short Srv);

        /// <summary>
        /// level, Data and Ora are required in/out strings. XData1 and XData2 are optional and pass
        /// null when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809482)]
        short Local_card([In] [MarshalAs(UnmanagedType.BStr)] string Num_card, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string level, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Data, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Ora, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string XData1, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string XData2);

        /// <summary>
        /// Num_Fascia goes by value while Inizio, Fine, Address and Svr are by reference; Pwr alone
        /// may be omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809483)]
        void Set_Fasce([In] short Num_Fascia, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Fine, [In] [Out] ref short Address, [In] [Out] ref short Svr, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Code is a 32-bit int by value; the optional Data string is the only other argument that
        /// can be skipped.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809491)]
        void Busy([In] int Code, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Data);

        /// <summary>
        /// Only Srv is optional, so a call can pass just the file name.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809492)]
        void FrameCapture([In] [MarshalAs(UnmanagedType.BStr)] string NameFile, [In] [Out] [Optional] ref short Srv);

        /// <summary>
        /// TimeRecorder is a short by value, so its range is -32768 to 32767. NameFile is in/out
        /// and may come back different.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809493)]
        void VideoCapture([In] short TimeRecorder, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In] [Out] [Optional] ref short Srv);

        /// <summary>
        /// Value goes in as a short by value, and Srv may be omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809494)]
        void SetUpperLimit([In] short Value, [In] [Out] [Optional] ref short Srv);

        /// <summary>
        /// Has the same signature as SetUpperLimit; only the DispId differs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809495)]
        void SetLowerLimit([In] short Value, [In] [Out] [Optional] ref short Srv);

        /// <summary>
        /// Destination is a 32-bit int by value, and NameFile is in/out as in VideoCapture.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809496)]
        void MyVideo([In] int Destination, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In] [Out] [Optional] ref short Srv);

        /// <summary>
        /// Takes a short and returns an int, so its result may not fit back into a short parameter
        /// without an explicit cast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809502)]
        int VirtualAddress([In] short CPU_Address, [In] [Out] ref short Srv);

        /// <summary>
        /// The result is a 32-bit float, precise to roughly seven significant digits.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809507)]
        float TaskTime([In] int Process, [In] [Out] ref short Srv);

        /// <summary>
        /// Takes a Command string by value and returns a string, with no by-reference state.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809508)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnf([In] [MarshalAs(UnmanagedType.BStr)] string Command);

        /// <summary>
        /// Address goes by value while Ind and Srv are in/out; the result is a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809521)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MSV([In] short Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Has the same shape as MSV plus the optional Value and Code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809522)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MEV([In] short Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Pwr is required here, so a caller must always supply a string variable for it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809530)]
        void ResetInput([In] short Ind, [In] [Out] ref short Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// ValueLed goes by value, but ValueBuzzer is in/out and may be rewritten by the callee.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809538)]
        void SetLedPRX([In] short ValueLed, [In] [Out] ref short ValueBuzzer, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Num_Inp goes by value and Pwr is required, as in ResetInput.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809546)]
        void ResetOneInput([In] short Num_Inp, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Value is in-only and TimeOFF is in/out; Pwr may be omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809554)]
        void WriteDSPBuzzer([In] [MarshalAs(UnmanagedType.BStr)] string Value, [In] [Out] ref short TimeOFF, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Its signature matches WriteDSPBuzzer exactly, so only the DispId routes the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809555)]
        void WriteDSPBackLight([In] [MarshalAs(UnmanagedType.BStr)] string Value, [In] [Out] ref short TimeOFF, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Nine of the ten parameters are by reference. When C# passes a literal such as 0 for one
        /// of them, it uses a temporary, so any value written back is lost. Pwr may be omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809556)]
        void DSPWriteMsg([In] [MarshalAs(UnmanagedType.BStr)] string Msg, [In] [Out] ref short Num_Line, [In] [Out] ref short LineMode, [In] [Out] ref short BuzzMode, [In] [Out] ref short BuzzTime, [In] [Out] ref short LedMode, [In] [Out] ref short LedTime, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// MsgL1 is in-only while MsgL2 and MsgL3 are in/out. Line, buzzer and LED settings follow
        /// as in DSPWriteMsg, but there is no Num_Line.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809557)]
        void DSPWrite3Msg([In] [MarshalAs(UnmanagedType.BStr)] string MsgL1, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In] [Out] ref short LineMode, [In] [Out] ref short BuzzMode, [In] [Out] ref short BuzzTime, [In] [Out] ref short LedMode, [In] [Out] ref short LedTime, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Extends DSPWrite3Msg with MsgL4; the parameter order after the messages is unchanged.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809558)]
        void DSPWrite4Msg([In] [MarshalAs(UnmanagedType.BStr)] string MsgL1, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In] [Out] ref short LineMode, [In] [Out] ref short BuzzMode, [In] [Out] ref short BuzzTime, [In] [Out] ref short LedMode, [In] [Out] ref short LedTime, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind goes by value, and only Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809559)]
        void ReadDisplay([In] short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Button goes by value, and the remaining arguments follow the Ind, Srv, Pwr pattern.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809567)]
        void ResetButtonDSP([In] short Button, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Value is optional and in/out, so a caller that needs what the callee writes back must
        /// pass its own variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809584)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfAux([In] [MarshalAs(UnmanagedType.BStr)] string Command, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Has the same signature as SysCnfAux; only the DispId differs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809585)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfPlc([In] [MarshalAs(UnmanagedType.BStr)] string Command, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Takes one in-only string, returns nothing, and can report failure only through an
        /// exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809586)]
        void ProcessName([In] [MarshalAs(UnmanagedType.BStr)] string Name);

        /// <summary>
        /// WordOut comes first and is in/out, so the caller's string may be replaced.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809594)]
        void SetAllOutput([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Code is an int by value. Value and Pwr are optional and come after Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809595)]
        void SubCode([In] int Code, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Value is a short by value here, not a string; Pwr may be omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809596)]
        void ReadLogCassaforte([In] short Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Nine parameters, eight by reference. Data1 and Data2 are optional ints that pass 0 when
        /// omitted, and the result comes back as a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809618)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WriteCard([In] int CodeImp, [In] [Out] ref int CardNum, [In] [Out] ref short level, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In] [Out] ref short Timeframes, [In] [Out] [Optional] ref int Data1, [In] [Out] [Optional] ref int Data2);

        /// <summary>
        /// Pwr is optional but comes before CodeB and LivB. To give CodeB without Pwr, a C# caller
        /// must use named arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809627)]
        void WriteValidCode([In] int CodeA, [In] [Out] ref short LivA, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In] [Out] [Optional] ref int CodeB, [In] [Out] [Optional] ref short LivB);

        /// <summary>
        /// value1 and value2 are required. Code and value3 through Value8 are optional, so named
        /// arguments are the practical way to set one of the later values alone.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809638)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MDT([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string value1, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string value2, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string value3, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value4, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value5, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value6, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value7, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value8);

        /// <summary>
        /// Value is a 32-bit int by value; Pwr may be omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809647)]
        void SetOutPrx([In] int Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Its parameter list matches WR and MY, and only the DispId distinguishes it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809662)]
        bool WY([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Takes a string and returns an unsigned byte, 0 to 255.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809671)]
        byte ByteDecode([In] [MarshalAs(UnmanagedType.BStr)] string CodeByte);

        /// <summary>
        /// Value is in-only, and the rest follows the Ind, Srv, Pwr pattern.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809680)]
        void CommandScene([In] [MarshalAs(UnmanagedType.BStr)] string Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes only Ind by value and Srv by reference and returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809681)]
        void ReadDimmer([In] short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Register goes by value and Value is an in/out short, so the caller's value may be
        /// overwritten.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809682)]
        void WriteDimmer([In] short Register, [In] [Out] ref short Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes no arguments and returns nothing, so an exception is the only sign of failure.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809691)]
        void StartServer();

        /// <summary>
        /// Has the same shape as StartServer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809692)]
        void StartWorkstation();

        /// <summary>
        /// ISActive is a required ref bool crossing as VARIANT_BOOL; the int result is separate
        /// from it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809693)]
        int SerchApp([In] [MarshalAs(UnmanagedType.BStr)] string myName, [In] [Out] ref bool ISActive);

        /// <summary>
        /// lForm is marshalled as an IDispatch pointer, so the object passed must expose IDispatch
        /// or the marshaller throws. Because it is by reference, the callee may replace the
        /// caller's reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809719)]
        void LockMouse([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object lForm);

        /// <summary>
        /// Takes no arguments and returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809720)]
        void UnlockMouse();

        /// <summary>
        /// Flag here is a short parameter by value. Value is the only optional argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809737)]
        bool Ext_Process_Flag([In] short Flag, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Value is in-only; Ind and Srv are in/out and Pwr may be omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809746)]
        void WriteEnabledCnfDSP([In] [MarshalAs(UnmanagedType.BStr)] string Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Has the same shape as WriteEnabledCnfDSP, with Code in place of Value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809747)]
        void WriteDSPSetting([In] [MarshalAs(UnmanagedType.BStr)] string Code, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Cmd is in-only, Id is an in/out short, and Value is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809756)]
        void MultimediaPlayer([In] [MarshalAs(UnmanagedType.BStr)] string Cmd, [In] [Out] ref short Id, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// key is a short by value. The four strings after it are required and in/out, and there is
        /// also a string result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809758)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IntSyswin([In] short key, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string name1, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string name2, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// CounterIn1, CounterIn2 and CounterIn3 have identical signatures and differ only by
        /// DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809768)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn1([In] short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Has the same signature as CounterIn1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809769)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn2([In] short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Has the same signature as CounterIn1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809770)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn3([In] short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Has the same Ind and Srv arguments as the CounterIn methods but returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809771)]
        void ReadCounter([In] short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Takes no arguments and returns a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809772)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ObjVersion();

        /// <summary>
        /// An omitted Value passes an empty string because of DefaultParameterValue, while an
        /// omitted Code passes null. The callee sees an empty BSTR in the first case and a null
        /// BSTR in the second.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809787)]
        int DTHP([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short NumReg, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [DefaultParameterValue(""), Optional] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Address is a short by value, and the result is of type Flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809788)]
        Flag HP_ReadIO([In] short Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Root, key, Section and nameValue are required in/out strings. An omitted Value passes
        /// the literal "*".
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809798)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string XML([In] [MarshalAs(UnmanagedType.BStr)] string Registry, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Root, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string key, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Section, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In] [Out] [DefaultParameterValue("*"), Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Buffer is an int by value; the result is a 32-bit float.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809817)]
        float BufferCount([In] int Buffer, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// When the argument is omitted, the compiler inserts the default 10 at each call site, so
        /// changing it takes effect only in callers that are rebuilt.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809819)]
        void CallFilter([In] int Pause = 10);

        /// <summary>
        /// Index goes by value, Ind and Srv are in/out, and Pwr may be omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809830)]
        void ReadDaikinMode([In] short Index, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Command is an int and Value an in/out string; there is no Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809841)]
        void HP_ReadConfiguration([In] int Command, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Matches HP_ReadConfiguration apart from a trailing Pwr, which is required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809842)]
        void HP_WriteConfiguration([In] int Command, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// DayWeek goes by value; Master and Node are in/out shorts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809843)]
        void HP_ReadChrono([In] short DayWeek, [In] [Out] ref short Master, [In] [Out] ref short Node, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Fifteen parameters, all but Master by reference, among them eight Hour values. Pwr is
        /// required, so none can be omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809844)]
        void HP_WriteChrono([In] short Master, [In] [Out] ref short Node, [In] [Out] ref short Group, [In] [Out] ref short Hour1, [In] [Out] ref short Hour2, [In] [Out] ref short Hour3, [In] [Out] ref short Hour4, [In] [Out] ref short Hour5, [In] [Out] ref short Hour6, [In] [Out] ref short Hour7, [In] [Out] ref short Hour8, [In] [Out] ref short DayWeek, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// IS_Slave is a required ref bool, and MasterIO and SlaveIO are in/out shorts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809845)]
        void ResetOneInputIO([In] short Num_Inp, [In] [Out] ref short MasterIO, [In] [Out] ref short SlaveIO, [In] [Out] ref bool IS_Slave, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Mode is a byte by value. An omitted Attended passes false and an omitted Pwr passes an
        /// empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809856)]
        void DMX_SetValue([In] byte Mode, [In] [Out] ref short Channel, [In] [Out] ref short Value, [In] [Out] ref short Delay1, [In] [Out] ref short Delay2, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Optional] [Out] ref bool Attended, [In] [DefaultParameterValue(""), Optional] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same signature as DMX_ReadDefaultValue below: Mode by value, Channel, Ind and Srv by
        /// reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809857)]
        void DMX_ReadValue([In] byte Mode, [In] [Out] ref short Channel, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Its signature matches DMX_ReadValue exactly.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809858)]
        void DMX_ReadDefaultValue([In] byte Mode, [In] [Out] ref short Channel, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Value is a ref byte, so a caller must pass a byte variable holding 0 to 255, not an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809859)]
        void DMX_WriteDefaultValue([In] byte Mode, [In] [Out] ref short Channel, [In] [Out] ref byte Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [DefaultParameterValue(""), Optional] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// An omitted Pwr passes an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809860)]
        void DMX_Reset([In] short Ind, [In] [Out] ref short Srv, [In] [DefaultParameterValue(""), Optional] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind is a ref int here, not a ref short; the variable's type has to match exactly.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809871)]
        void WriteValue([In] int XC_Code, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Data, [In] [Out] ref int Ind, [In] [Out] ref short Srv, [In] [DefaultParameterValue(""), Optional] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Its signature matches WriteValue exactly and only the DispId differs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809872)]
        void ReadValue([In] int XC_Code, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Data, [In] [Out] ref int Ind, [In] [Out] ref short Srv, [In] [DefaultParameterValue(""), Optional] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes a 32-bit int and returns a Flag, the same type as HP_ReadIO.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809873)]
        Flag WordDecode([In] int WordValue);

        /// <summary>
        /// Master defaults to 5 when omitted. Pwr has no default, so an omitted Pwr passes null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809884)]
        void Enabled_Phone([In] [MarshalAs(UnmanagedType.BStr)] string NPhone, [In] [Out] ref short Activity, [In] [Out] ref int VAddress, [In] [Out] ref short Svr, [In] [DefaultParameterValue((short) 5), Optional] [Out] ref short Master, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Pwr defaults to an empty string, while MasterHP is a bool that passes false when
        /// omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809885)]
        void DeleteGsmLog([In] int Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In] [Out] [Optional] ref bool MasterHP);

        /// <summary>
        /// NumLog defaults to 65535 (0xFFFF), the largest unsigned 16-bit value, passed here as an
        /// int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809886)]
        void ReadGsmLog([In] int Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In] [Out] [Optional] ref bool MasterHP, [In] [Out] [Optional] [DefaultParameterValue(65535)] ref int NumLog);

        /// <summary>
        /// MasterHP is a short defaulting to 0, whereas DeleteGsmLog and ReadGsmLog declare it as a
        /// bool; callers cannot share one variable between them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809887)]
        void CheckPhone([In] [MarshalAs(UnmanagedType.BStr)] string NPhone, [In] [Out] ref int Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue((short) 0)] ref short MasterHP);

        /// <summary>
        /// Ind is an int by value, and MasterHP is an optional short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809888)]
        void ReadPhone([In] int Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue((short) 0)] ref short MasterHP);

        /// <summary>
        /// Has the same signature as ReadPhone.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809889)]
        void DeleteAllPhone([In] int Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue((short) 0)] ref short MasterHP);

        /// <summary>
        /// MyMonth is a ref byte while MyYear is a string; all three are optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809890)]
        void Log_Show([In] [MarshalAs(UnmanagedType.BStr)] string NameFile, [In] [Out] [Optional] ref byte MyMonth, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string MyYear, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string RootData);

        /// <summary>
        /// Compared with Send_SMS it adds an in/out Ind before Srv, and Pwr remains required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809898)]
        void Send_SMS_HP([In] [MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes a 32-bit int and returns a 32-bit int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809909)]
        int WordToInteger([In] int Valore);

        /// <summary>
        /// Same int-to-int shape as WordToInteger, under a different DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809910)]
        int IntegertoWord([In] int Value);

        /// <summary>
        /// Compared with Enabled_Phone it adds TimeFrame after Activity; Master still defaults to
        /// 5.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809921)]
        void Enabled_PhonePass([In] [MarshalAs(UnmanagedType.BStr)] string NPhone, [In] [Out] ref short Activity, [In] [Out] ref short TimeFrame, [In] [Out] ref int VAddress, [In] [Out] ref short Svr, [In] [DefaultParameterValue((short) 5), Optional] [Out] ref short Master, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// NBand is a short by value while Ind is a ref int; an omitted Pwr passes an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809932)]
        void Read_Band([In] short NBand, [In] [Out] ref int Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Its shape matches Set_Fasce: two in/out strings, then Address and Svr, with an optional
        /// Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809933)]
        void Set_Band([In] short NBand, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In] [Out] ref short Address, [In] [Out] ref short Svr, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Master goes by value. Line, Ballast and Value are in/out shorts, and an omitted Pwr
        /// passes an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809944)]
        void DALI_OnOff_Ballast([In] short Master, [In] [Out] ref short Line, [In] [Out] ref short Ballast, [In] [Out] ref short Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [DefaultParameterValue(""), Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Matches DALI_OnOff_Ballast with Group in place of Ballast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809945)]
        void DALI_OnOff_Group([In] short Master, [In] [Out] ref short Line, [In] [Out] ref short Group, [In] [Out] ref short Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [DefaultParameterValue(""), Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// level and Fade are ref bytes, so each must be a byte variable in the range 0 to 255.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809946)]
        void DALI_Dimmer_Ballast([In] short Master, [In] [Out] ref short Line, [In] [Out] ref short Ballast, [In] [Out] ref byte level, [In] [Out] ref byte Fade, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [DefaultParameterValue(""), Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Matches DALI_Dimmer_Ballast with Group in place of Ballast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809947)]
        void DALI_Dimmer_Group([In] short Master, [In] [Out] ref short Line, [In] [Out] ref short Group, [In] [Out] ref byte level, [In] [Out] ref byte Fade, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [DefaultParameterValue(""), Optional] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// SceneL1 and SceneL2 are typed only as System.Array, so arrays of any rank and element
        /// type compile here; being by reference, the callee may hand back different arrays.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809948)]
        void DALI_Go_To_Scene([In] short Master, [In] [Out] ref Array SceneL1, [In] [Out] ref Array SceneL2, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [DefaultParameterValue(""), Optional] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes Ind by value and Srv by reference and returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809949)]
        void HP_ReadStatusDALI([In] short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Every parameter is by reference and none is optional. Cmd is an int here, and the result
        /// is a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809968)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FillPacket([In] [Out] ref short Master, [In] [Out] ref short Node, [In] [Out] ref bool PacWrite, [In] [Out] ref int Cmd, [In] [MarshalAs(UnmanagedType.BStr), Out] ref string subCmd);

        /// <summary>
        /// Value is a ref int; an omitted Pwr passes an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809979)]
        void Set_Digital_AV([In] short Master, [In] [Out] ref short Zone, [In] [Out] ref int Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [DefaultParameterValue(""), Optional] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Matches Set_Digital_AV without Value and Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809980)]
        void Read_Digital_AV([In] short Master, [In] [Out] ref short Zone, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Command is a ref short and Value a ref int, so the two need different variable types.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809981)]
        void Set_Analog_AV([In] short Master, [In] [Out] ref short Zone, [In] [Out] ref short Command, [In] [Out] ref int Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [DefaultParameterValue(""), Optional] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Matches Set_Analog_AV without Value and Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809982)]
        void Read_Analog_AV([In] short Master, [In] [Out] ref short Zone, [In] [Out] ref short Command, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Scenery is an in/out short; an omitted Pwr passes an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809983)]
        void Set_Scenery_AV([In] short Master, [In] [Out] ref short Scenery, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [DefaultParameterValue(""), Optional] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// IR_Command is a by-reference System.Array, so the element type is not checked when the
        /// code compiles.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809984)]
        void IR_Command_AV([In] short Master, [In] [Out] ref Array IR_Command, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [DefaultParameterValue(""), Optional] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Master goes by value; Ind and Srv are in/out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809995)]
        void Reset_AV([In] short Master, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [DefaultParameterValue(""), Optional] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Compared with VirtualAddress it adds in/out Master and Node between the address and Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810011)]
        int VirtualCpu_Address([In] short CPU_Address, [In] [Out] ref short Master, [In] [Out] ref short Node, [In] [Out] ref short Srv);

        /// <summary>
        /// Value is by value and defaults to an empty string, while Code is by reference and passes
        /// null when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810014)]
        bool StandbySvr([In] [DefaultParameterValue(""), Optional] [MarshalAs(UnmanagedType.BStr)] string Value, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Takes Ind by value and Srv by reference and returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810025)]
        void Status([In] short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Bit is a ref byte and Value a ref bool, so a caller must pass variables of exactly those
        /// types.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810041)]
        int WriteBit([In] int Register, [In] [Out] ref byte Bit, [In] [Out] ref bool Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Cmd is a short here, while FillPacket declares Cmd as an int, so passing one into the
        /// other needs an explicit narrowing. An omitted Pwr passes the string literal given in
        /// DefaultParameterValue.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810055)]
        void SendFillPacked([In] short Master, [In] [Out] ref short Node, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] ref short Cmd, [In] [MarshalAs(UnmanagedType.BStr), Out] ref string subCmd, [In] [Out] ref bool SendWrite, [In] [DefaultParameterValue("pippo"), Optional] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Master goes by value and an omitted Pwr passes an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810066)]
        void SendEnabled([In] short Master, [In] [Out] ref short Node, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [DefaultParameterValue(""), Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// An omitted Attachment passes an empty string, while an omitted Pwr, which has no
        /// default, passes null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810084)]
        void Service_Email([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Subject, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Attachment, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// An omitted Pwr passes an empty string; NBand is in/out here, unlike the by-value NBand
        /// of Read_Band.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810095)]
        void Read_BandPhonePass([In] short Master, [In] [Out] ref short NBand, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);

        /// <summary>
        /// Start and stop hours and minutes are four separate in/out strings, all required; only
        /// Pwr may be omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810096)]
        void Set_BandPhonePass([In] short Master, [In] [Out] ref short NBand, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
    }
}
