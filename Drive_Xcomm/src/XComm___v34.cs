/*
 * Describes to the .NET runtime the layout of an external COM interface, so that managed code can
 * call into an unmanaged object that implements it. No member has a body of its own; the runtime
 * forwards each call to the COM object. Casting a runtime callable wrapper to this type performs
 * QueryInterface with the attribute's GUID. Each later call goes through the vtable slot that
 * matches the member's position in the declaration, so member order is part of the contract.
 * Strings cross as BSTR and booleans as VARIANT_BOOL, most members end in in/out parameters the
 * server may rewrite, and many trailing parameters are optional.
 */
namespace Drive_Xcomm
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The runtime passes this IID to QueryInterface when a COM object is cast to this interface.
    /// If the object does not answer for this exact GUID, the cast throws InvalidCastException, so
    /// the value has to stay identical to the interface the server exposes.
    /// </summary>
    [Guid("12F07540-C2EA-40BA-9B9C-C79A360F5583")]
    [TypeLibType((short) 0x10)]
    [ComImport]
    public interface XComm___v34
    {
        /// <summary>
        /// The getter and setter share one DispId but occupy two consecutive vtable slots, getter
        /// first. The setter's value is marshaled explicitly as VARIANT_BOOL, where true is -1 and
        /// false is 0. The getter's bool uses the COM default, which is the same VARIANT_BOOL form.
        /// </summary>
        [DispId(0x68050000)]
        bool DisabledServer { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68050000)] get; [param: In, MarshalAs(UnmanagedType.VariantBool)] [DispId(0x68050000)] [MethodImpl(MethodImplOptions.InternalCall)] set; }

        /// <summary>
        /// Only NCard goes one way. Activity, VAddress and Svr are in/out, so after the call they
        /// hold whatever the server left in the caller's variables. When a C# caller omits Pwr or
        /// Delay, the compiler passes default values in temporaries, and anything the server writes
        /// back into those temporaries is lost.
        /// </summary>
        [DispId(0x600200f6), MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_Card([In] int NCard, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Optional, In, Out] ref short Delay);
        /// <summary>
        /// VAddress crosses as a 32-bit int here, while Svr is a 16-bit in/out value. Pwr may be
        /// left out, in which case the compiler supplies a default string.
        /// </summary>
        [DispId(0x600200f7), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadCard([In] int VAddress, [In, Out] ref short Svr, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Takes no arguments. The VARIANT_BOOL result is converted so that 0 gives false and
        /// VARIANT_TRUE (-1) gives true.
        /// </summary>
        [DispId(0x600200f8), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        bool ConnectSRV();
        /// <summary>
        /// Has the same calling shape as ConnectSRV. Because HRESULTs are not preserved, a server
        /// failure raises an exception here rather than yielding false.
        /// </summary>
        [DispId(0x600200f9), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        bool ConnectWS();
        /// <summary>
        /// The destination string goes by value, but Msg, Srv and Pwr are all required in/out
        /// arguments, so no password argument can be left out. C# allows omitting ref on COM calls,
        /// so passing literals compiles, but then any Msg or Srv the server rewrites is silently
        /// discarded.
        /// </summary>
        [DispId(0x600200ff), MethodImpl(MethodImplOptions.InternalCall)]
        void Send_SMS([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Uses the Send_SMS layout with Address as the by-value destination. Msg, Srv and Pwr
        /// remain required, and the server may rewrite all three.
        /// </summary>
        [DispId(0x60020100), MethodImpl(MethodImplOptions.InternalCall)]
        void Send_E_Mail([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Third member with the Send_SMS layout. The in/out Srv is a 16-bit short, so only server
        /// values from -32768 to 32767 can be carried back.
        /// </summary>
        [DispId(0x60020101), MethodImpl(MethodImplOptions.InternalCall)]
        void Send_Fax([In, MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// The result is marshaled from a VARIANT (UnmanagedType.Struct). The object's runtime type
        /// depends on what the server stores, for example a boxed int, a string, or null for an
        /// empty variant, so callers must test the type before casting. Voice is optional.
        /// </summary>
        [DispId(0x60020107), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object LocalVoice([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out, Optional] ref short Voice);
        /// <summary>
        /// Mirrors LocalVoice: a by-value BSTR message, an optional in/out short, and a VARIANT
        /// result surfaced as an untyped object.
        /// </summary>
        [DispId(0x60020108), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object VoiceOnTheNet([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out, Optional] ref short Voice);
        /// <summary>
        /// IP goes by value while Port and Msg are required in/out arguments. Port is a 32-bit int,
        /// so a port such as 8080 passes unchanged. Srv is last and optional, and the VARIANT
        /// result again arrives as an untyped object.
        /// </summary>
        [DispId(0x6002010f), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object WriteSocket([In, MarshalAs(UnmanagedType.BStr)] string IP, [In, Out] ref int Port, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// The argument and the result are both BSTRs. The interop marshaler turns the returned
        /// BSTR into a managed string and frees the native copy, so the caller has nothing to
        /// release.
        /// </summary>
        [DispId(0x60020116), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SendPassword([In, MarshalAs(UnmanagedType.BStr)] string Pass);
        /// <summary>
        /// VAddress is a 16-bit short here, unlike the 32-bit int taken by ReadCard and
        /// ReadLogCard. Only addresses from -32768 to 32767 can pass through this member.
        /// </summary>
        [DispId(0x6002011d), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadNumTransAux([In] short VAddress, [In, Out] ref short Srv);
        /// <summary>
        /// Srv is a 32-bit in/out int here rather than the 16-bit short most members use. A short
        /// variable cannot be passed by ref to it, so the caller needs an int variable.
        /// </summary>
        [DispId(0x6002011e), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadLogCard([In] int VAddress, [In, Out] ref int Srv);
        /// <summary>
        /// Shares ReadLogCard's int VAddress and int Srv. Pwr is required and in/out, so the server
        /// may replace the caller's string.
        /// </summary>
        [DispId(0x6002011f), MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteAllMemoryAux([In] int VAddress, [In, Out] ref int Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Parameterless, and returns a 16-bit short directly with no in/out arguments. MaxPlc and
        /// MaxEny have the same shape.
        /// </summary>
        [DispId(0x60020127), MethodImpl(MethodImplOptions.InternalCall)]
        short MaxSrv();
        [DispId(0x60020128), MethodImpl(MethodImplOptions.InternalCall)]
        short MaxPlc();
        /// <summary>
        /// Ind is a by-value short and Srv an in/out short. The result is a 32-bit int returned
        /// directly.
        /// </summary>
        [DispId(0x60020129), MethodImpl(MethodImplOptions.InternalCall)]
        int PlcType([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// ShortDt is an optional ref bool that, lacking MarshalAs, crosses as VARIANT_BOOL. If
        /// ShortDt, Value or Code are omitted, C# passes defaults in temporaries. The int result is
        /// returned directly, while Ind and Srv may be rewritten.
        /// </summary>
        [DispId(0x6002012a), MethodImpl(MethodImplOptions.InternalCall)]
        int DT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool ShortDt, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Address is a by-value short here rather than the string DT takes. The returned BSTR
        /// becomes a managed string, and Value and Code are optional in/out strings.
        /// </summary>
        [DispId(0x6002012b), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK0([In] short Address, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// The bool result has no MarshalAs, so it uses the COM default, VARIANT_BOOL. That is the
        /// same wire form as members that declare it explicitly.
        /// </summary>
        [DispId(0x6002012e), MethodImpl(MethodImplOptions.InternalCall)]
        bool PLC_IN([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Has exactly PLC_IN's signature; only the DispId and vtable slot decide which server
        /// method runs.
        /// </summary>
        [DispId(0x6002012f), MethodImpl(MethodImplOptions.InternalCall)]
        bool PLC_OUT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Value and Code are optional in/out BSTRs that follow the required Address, Ind and Srv.
        /// The same tail recurs in SV, MY, WL, WY and several members below.
        /// </summary>
        [DispId(0x60020132), MethodImpl(MethodImplOptions.InternalCall)]
        bool WR([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Same parameter list as WR, but returns a 32-bit int instead of a bool.
        /// </summary>
        [DispId(0x60020133), MethodImpl(MethodImplOptions.InternalCall)]
        int SV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Drops the Value and Code parameters that SV carries, so only Ind and Srv can come back
        /// besides the int result.
        /// </summary>
        [DispId(0x60020134), MethodImpl(MethodImplOptions.InternalCall)]
        int EV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Unlike WK0 there is no Srv parameter at all. Only the by-value Address and the two
        /// optional strings reach the server.
        /// </summary>
        [DispId(0x60020135), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK1([In] short Address, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Takes the same three arguments as EV but returns a bool marshaled as VARIANT_BOOL.
        /// </summary>
        [DispId(0x60020136), MethodImpl(MethodImplOptions.InternalCall)]
        bool MX([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Adds the optional in/out Value and Code strings to MX's parameters.
        /// </summary>
        [DispId(0x60020137), MethodImpl(MethodImplOptions.InternalCall)]
        bool MY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Address is a by-value short here, whereas MX and MY take the address as a string.
        /// </summary>
        [DispId(0x60020138), MethodImpl(MethodImplOptions.InternalCall)]
        bool IH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Extends IH with optional in/out Value and Code strings.
        /// </summary>
        [DispId(0x60020139), MethodImpl(MethodImplOptions.InternalCall)]
        bool OH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Same layout as WR. The bool result uses default marshaling, while WY declares
        /// VARIANT_BOOL explicitly; both produce the same 2-byte value on the wire.
        /// </summary>
        [DispId(0x6002013c), MethodImpl(MethodImplOptions.InternalCall)]
        bool WL([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Matches DT parameter for parameter, including the optional ref bool ShortDt placed
        /// before Value and Code.
        /// </summary>
        [DispId(0x6002013d), MethodImpl(MethodImplOptions.InternalCall)]
        int LDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool ShortDt, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        /// <summary>
        /// The index comes first and by value. Value and Code are optional, so K0 can be called
        /// with just Ind and Srv.
        /// </summary>
        [DispId(0x6002013e), MethodImpl(MethodImplOptions.InternalCall)]
        bool K0([In] short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        /// <summary>
        /// Unlike K0 there is no Srv, so K1's only required argument is the by-value Ind.
        /// </summary>
        [DispId(0x6002013f), MethodImpl(MethodImplOptions.InternalCall)]
        bool K1([In] short Ind, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        /// <summary>
        /// Point is a by-value BSTR and both Value and Code are optional, so DataPoint can be
        /// called with one argument.
        /// </summary>
        [DispId(0x6002014f), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DataPoint([In, MarshalAs(UnmanagedType.BStr)] string Point, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Takes one by-value message and returns a BSTR, with no in/out arguments.
        /// </summary>
        [DispId(0x6002016f), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string Send_Log([In, MarshalAs(UnmanagedType.BStr)] string Msg);
        [DispId(0x60020177), MethodImpl(MethodImplOptions.InternalCall)]
        short MaxEny();
        /// <summary>
        /// Returns a BSTR selected by the by-value Ind, while Srv is in/out.
        /// </summary>
        [DispId(0x60020180), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EnergyData([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Here the string Value is the first, by-value argument. Ind and Srv are required in/out
        /// shorts, and Code is optional.
        /// </summary>
        [DispId(0x60020181), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string AuxEnergy([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        /// <summary>
        /// Both Address and the result are 16-bit shorts. Compare VirtualAddress, which takes a
        /// short but returns a 32-bit int.
        /// </summary>
        [DispId(0x60020182), MethodImpl(MethodImplOptions.InternalCall)]
        short CPU_Address([In] short Address, [In, Out] ref short Srv);
        /// <summary>
        /// Only Num_card goes by value. level, Data and Ora are required in/out BSTRs the server
        /// may fill, and XData1 and XData2 may be omitted. The short result is returned directly.
        /// </summary>
        [DispId(0x6002018a), MethodImpl(MethodImplOptions.InternalCall)]
        short Local_card([In, MarshalAs(UnmanagedType.BStr)] string Num_card, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Ora, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string XData1, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string XData2);
        /// <summary>
        /// Inizio and Fine are required in/out strings, Address and Svr are in/out shorts, and Pwr
        /// is optional. Set_Band further down has the same parameter types in the same order but
        /// its own DispId.
        /// </summary>
        [DispId(0x6002018b), MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Fasce([In] short Num_Fascia, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Fine, [In, Out] ref short Address, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Code is a 32-bit int by value. The optional Data string comes last, after Srv.
        /// </summary>
        [DispId(0x60020193), MethodImpl(MethodImplOptions.InternalCall)]
        void Busy([In] int Code, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Data);
        /// <summary>
        /// The file name is the only required argument. The optional Srv is the only value the
        /// server can hand back.
        /// </summary>
        [DispId(0x60020194), MethodImpl(MethodImplOptions.InternalCall)]
        void FrameCapture([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// TimeRecorder goes by value as a short. NameFile is in/out, so the server may replace the
        /// caller's string.
        /// </summary>
        [DispId(0x60020195), MethodImpl(MethodImplOptions.InternalCall)]
        void VideoCapture([In] short TimeRecorder, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// Value is a by-value short, so limits outside -32768 to 32767 cannot be expressed. Srv is
        /// optional.
        /// </summary>
        [DispId(0x60020196), MethodImpl(MethodImplOptions.InternalCall)]
        void SetUpperLimit([In] short Value, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// Same shape as SetUpperLimit, but reaches a separate server method through its own slot.
        /// </summary>
        [DispId(0x60020197), MethodImpl(MethodImplOptions.InternalCall)]
        void SetLowerLimit([In] short Value, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// Destination is a 32-bit int by value, unlike the short first arguments of the capture
        /// members above.
        /// </summary>
        [DispId(0x60020198), MethodImpl(MethodImplOptions.InternalCall)]
        void MyVideo([In] int Destination, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// Returns a 32-bit int from a short input, so its result can exceed the short range that
        /// CPU_Address is confined to.
        /// </summary>
        [DispId(0x6002019e), MethodImpl(MethodImplOptions.InternalCall)]
        int VirtualAddress([In] short CPU_Address, [In, Out] ref short Srv);
        /// <summary>
        /// The float result crosses as a 4-byte single, so it carries about seven significant
        /// decimal digits.
        /// </summary>
        [DispId(0x600201a3), MethodImpl(MethodImplOptions.InternalCall)]
        float TaskTime([In] int Process, [In, Out] ref short Srv);
        /// <summary>
        /// Takes a BSTR command and returns a BSTR. SysCnfAux and SysCnfPlc below keep this form
        /// and add an optional in/out Value.
        /// </summary>
        [DispId(0x600201a4), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnf([In, MarshalAs(UnmanagedType.BStr)] string Command);
        /// <summary>
        /// Address is a by-value short and the result a BSTR. MEV below adds optional Value and
        /// Code strings.
        /// </summary>
        [DispId(0x600201b1), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MSV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [DispId(0x600201b2), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MEV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Pwr is required here, and because it is in/out, the caller's string may be replaced
        /// after the call.
        /// </summary>
        [DispId(0x600201ba), MethodImpl(MethodImplOptions.InternalCall)]
        void ResetInput([In] short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// ValueLed goes by value but ValueBuzzer is in/out, so a variable passed for the buzzer
        /// value may be changed by the server.
        /// </summary>
        [DispId(0x600201c2), MethodImpl(MethodImplOptions.InternalCall)]
        void SetLedPRX([In] short ValueLed, [In, Out] ref short ValueBuzzer, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Num_Inp goes by value; Ind, Srv and Pwr are all required in/out arguments.
        /// </summary>
        [DispId(0x600201ca), MethodImpl(MethodImplOptions.InternalCall)]
        void ResetOneInput([In] short Num_Inp, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Value is a by-value string and TimeOFF an in/out short, so times are bounded by the
        /// 16-bit range. WriteDSPBackLight has the identical layout.
        /// </summary>
        [DispId(0x600201d2), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPBuzzer([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x600201d3), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPBackLight([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Of the ten parameters only Msg goes by value. Num_Line, the four mode and time shorts,
        /// Ind and Srv are required in/out, and only Pwr may be left out. All are carried
        /// positionally, so their order must match exactly.
        /// </summary>
        [DispId(0x600201d4), MethodImpl(MethodImplOptions.InternalCall)]
        void DSPWriteMsg([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out] ref short Num_Line, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Replaces Msg and Num_Line with three lines of text. MsgL1 goes by value, while MsgL2 and
        /// MsgL3 are in/out.
        /// </summary>
        [DispId(0x600201d5), MethodImpl(MethodImplOptions.InternalCall)]
        void DSPWrite3Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Adds a fourth in/out line to the DSPWrite3Msg layout, keeping the same order for the
        /// mode, time, Ind and Srv parameters.
        /// </summary>
        [DispId(0x600201d6), MethodImpl(MethodImplOptions.InternalCall)]
        void DSPWrite4Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x600201d7), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDisplay([In] short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Button is a by-value short; Ind and Srv are in/out and Pwr is optional.
        /// </summary>
        [DispId(0x600201df), MethodImpl(MethodImplOptions.InternalCall)]
        void ResetButtonDSP([In] short Button, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Value is optional; when it is omitted, the compiler passes a default string in a
        /// temporary. SysCnfPlc below has the same form.
        /// </summary>
        [DispId(0x600201f0), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfAux([In, MarshalAs(UnmanagedType.BStr)] string Command, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);
        [DispId(0x600201f1), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfPlc([In, MarshalAs(UnmanagedType.BStr)] string Command, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// Takes one by-value BSTR and returns nothing, so a failure can surface only as an
        /// exception.
        /// </summary>
        [DispId(0x600201f2), MethodImpl(MethodImplOptions.InternalCall)]
        void ProcessName([In, MarshalAs(UnmanagedType.BStr)] string Name);
        /// <summary>
        /// WordOut is the first argument and is in/out, so the server may rewrite the caller's
        /// string along with Ind and Srv.
        /// </summary>
        [DispId(0x600201fa), MethodImpl(MethodImplOptions.InternalCall)]
        void SetAllOutput([In, Out, MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Code is a 32-bit int by value. Value and Pwr are optional and come after Srv.
        /// </summary>
        [DispId(0x600201fb), MethodImpl(MethodImplOptions.InternalCall)]
        void SubCode([In] int Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x600201fc), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadLogCassaforte([In] short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Only CodeImp goes by value. CardNum and the optional Data1 and Data2 are 32-bit ints,
        /// level and Timeframes are 16-bit shorts, and the three string fields are required in/out
        /// BSTRs. The result is a separate BSTR.
        /// </summary>
        [DispId(0x6002020a), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WriteCard([In] int CodeImp, [In, Out] ref int CardNum, [In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In, Out] ref short Timeframes, [In, Out, Optional] ref int Data1, [In, Out, Optional] ref int Data2);
        /// <summary>
        /// Pwr, CodeB and LivB are all optional. A caller who wants to set CodeB without supplying
        /// Pwr has to use named arguments.
        /// </summary>
        [DispId(0x6002021b), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteValidCode([In] int CodeA, [In, Out] ref short LivA, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref int CodeB, [In, Out, Optional] ref short LivB);
        /// <summary>
        /// Of the twelve parameters, Address goes by value and value1, value2, Ind and Srv are
        /// required. Code and value3 through Value8 are optional in/out strings, so named arguments
        /// let a caller set, for example, Value5 without filling value3 and Value4.
        /// </summary>
        [DispId(0x60020226), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string value3, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value4, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value5, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value6, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value7, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value8);
        /// <summary>
        /// Value is a 32-bit int by value; Pwr is optional.
        /// </summary>
        [DispId(0x6002022f), MethodImpl(MethodImplOptions.InternalCall)]
        void SetOutPrx([In] int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Declares the VARIANT_BOOL result explicitly, where WL and PLC_IN get the same form
        /// through default bool marshaling.
        /// </summary>
        [DispId(0x6002023e), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        bool WY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Returns one unsigned byte (U1), so every result lies between 0 and 255.
        /// </summary>
        [DispId(0x60020247), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.U1)]
        byte ByteDecode([In, MarshalAs(UnmanagedType.BStr)] string CodeByte);
        [DispId(0x60020250), MethodImpl(MethodImplOptions.InternalCall)]
        void CommandScene([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Takes only an index and an in/out Srv and returns nothing directly.
        /// </summary>
        [DispId(0x60020251), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDimmer([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Register goes by value, Value is an in/out short, and Pwr is optional.
        /// </summary>
        [DispId(0x60020252), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDimmer([In] short Register, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Neither StartServer nor StartWorkstation takes arguments or returns a value. Success can
        /// only be inferred from the absence of an exception.
        /// </summary>
        [DispId(0x6002025b), MethodImpl(MethodImplOptions.InternalCall)]
        void StartServer();
        [DispId(0x6002025c), MethodImpl(MethodImplOptions.InternalCall)]
        void StartWorkstation();
        /// <summary>
        /// ISActive is an in/out bool marshaled as VARIANT_BOOL, separate from the int result.
        /// </summary>
        [DispId(0x6002025d), MethodImpl(MethodImplOptions.InternalCall)]
        int SerchApp([In, MarshalAs(UnmanagedType.BStr)] string myName, [In, Out] ref bool ISActive);
        /// <summary>
        /// lForm is marshaled as an IDispatch pointer, so the object passed must expose IDispatch.
        /// Because it is in/out, it may come back as a different object reference.
        /// </summary>
        [DispId(0x60020277), MethodImpl(MethodImplOptions.InternalCall)]
        void LockMouse([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lForm);
        [DispId(0x60020278), MethodImpl(MethodImplOptions.InternalCall)]
        void UnlockMouse();
        /// <summary>
        /// Flag is a by-value short here. Value is optional and follows the in/out Srv.
        /// </summary>
        [DispId(0x60020289), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        bool Ext_Process_Flag([In] short Flag, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);
        [DispId(0x6002029a), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteEnabledCnfDSP([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x6002029b), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPSetting([In, MarshalAs(UnmanagedType.BStr)] string Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Cmd is a by-value string, Id and Srv are in/out shorts, and Value is optional.
        /// </summary>
        [DispId(0x600202a4), MethodImpl(MethodImplOptions.InternalCall)]
        void MultimediaPlayer([In, MarshalAs(UnmanagedType.BStr)] string Cmd, [In, Out] ref short Id, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// key is a by-value short. name1, name2, nameValue and Value are required in/out BSTRs,
        /// and the result is a further BSTR.
        /// </summary>
        [DispId(0x600202a6), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IntSyswin([In] short key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// CounterIn1, CounterIn2 and CounterIn3 share this signature, each reaching its own server
        /// method through its own DispId and slot. ReadCounter below takes the same inputs but
        /// returns nothing.
        /// </summary>
        [DispId(0x600202b8), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn1([In] short Ind, [In, Out] ref short Srv);
        [DispId(0x600202b9), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn2([In] short Ind, [In, Out] ref short Srv);
        [DispId(0x600202ba), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn3([In] short Ind, [In, Out] ref short Srv);
        [DispId(0x600202bb), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadCounter([In] short Ind, [In, Out] ref short Srv);
        [DispId(0x600202bc), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ObjVersion();
        /// <summary>
        /// Value carries DefaultParameterValue(""), so omitting it passes an empty string. Code has
        /// no declared default and gets the compiler's default instead. NumReg is an in/out short.
        /// </summary>
        [DispId(0x600202cb), MethodImpl(MethodImplOptions.InternalCall)]
        int DTHP([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short NumReg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Returns the Flag type rather than a primitive, so the layout of the returned data is
        /// governed by Flag's own declaration.
        /// </summary>
        [DispId(0x600202cc), MethodImpl(MethodImplOptions.InternalCall)]
        Flag HP_ReadIO([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Value is optional with a declared default of "*", so calling XML with five arguments
        /// sends a one-character asterisk. Root, key, Section and nameValue are required in/out
        /// strings.
        /// </summary>
        [DispId(0x600202d6), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string XML([In, MarshalAs(UnmanagedType.BStr)] string Registry, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Root, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Section, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In, Out, Optional, DefaultParameterValue("*"), MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// Buffer is a 32-bit int by value, and the result is a 4-byte float.
        /// </summary>
        [DispId(0x600202e9), MethodImpl(MethodImplOptions.InternalCall)]
        float BufferCount([In] int Buffer, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Pause is an ordinary by-value optional parameter with a default of 10, so CallFilter()
        /// sends 10.
        /// </summary>
        [DispId(0x600202eb), MethodImpl(MethodImplOptions.InternalCall)]
        void CallFilter([In] int Pause = 10);
        [DispId(0x600202f6), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDaikinMode([In] short Index, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Command is a 32-bit int by value, and Value is an in/out BSTR through which the server
        /// can return data. HP_WriteConfiguration below adds a required Pwr.
        /// </summary>
        [DispId(0x60020301), MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [DispId(0x60020302), MethodImpl(MethodImplOptions.InternalCall)]
        void HP_WriteConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// DayWeek goes by value, while Master, Node, Ind and Srv are in/out shorts.
        /// </summary>
        [DispId(0x60020303), MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadChrono([In] short DayWeek, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Has fifteen positional parameters: Master by value, then Node, Group, eight Hour shorts,
        /// DayWeek, Ind, Srv and Pwr, all required and in/out. None are optional, so every argument
        /// must be supplied in this order.
        /// </summary>
        [DispId(0x60020304), MethodImpl(MethodImplOptions.InternalCall)]
        void HP_WriteChrono([In] short Master, [In, Out] ref short Node, [In, Out] ref short Group, [In, Out] ref short Hour1, [In, Out] ref short Hour2, [In, Out] ref short Hour3, [In, Out] ref short Hour4, [In, Out] ref short Hour5, [In, Out] ref short Hour6, [In, Out] ref short Hour7, [In, Out] ref short Hour8, [In, Out] ref short DayWeek, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// IS_Slave is an in/out bool marshaled explicitly as VARIANT_BOOL. Every parameter after
        /// Num_Inp is required and in/out.
        /// </summary>
        [DispId(0x60020305), MethodImpl(MethodImplOptions.InternalCall)]
        void ResetOneInputIO([In] short Num_Inp, [In, Out] ref short MasterIO, [In, Out] ref short SlaveIO, [In, Out, MarshalAs(UnmanagedType.VariantBool)] ref bool IS_Slave, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Mode is a by-value byte (0 to 255). Attended is an optional ref bool that receives the
        /// compiler's default when omitted, and Pwr falls back to an empty string through
        /// DefaultParameterValue.
        /// </summary>
        [DispId(0x60020310), MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_SetValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Value, [In, Out] ref short Delay1, [In, Out] ref short Delay2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool Attended, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x60020311), MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_ReadValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [DispId(0x60020312), MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_ReadDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Value here is an in/out byte limited to 0 to 255, whereas DMX_SetValue takes a 16-bit
        /// short value.
        /// </summary>
        [DispId(0x60020313), MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_WriteDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref byte Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x60020314), MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_Reset([In] short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// WriteValue and ReadValue have identical signatures. Both take Ind as a 32-bit int rather
        /// than the short most members use, and both have Data as in/out.
        /// </summary>
        [DispId(0x6002031f), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x60020320), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Takes a 32-bit int by value and returns a Flag, whose layout is set by Flag's own
        /// declaration.
        /// </summary>
        [DispId(0x60020321), MethodImpl(MethodImplOptions.InternalCall)]
        Flag WordDecode([In] int WordValue);
        /// <summary>
        /// Master is marshaled as U2, an unsigned 16-bit value held in a short, and defaults to 5
        /// when omitted. A value above 32767 written back by the server reads as negative: 40000
        /// appears as 40000 - 65536 = -25536.
        /// </summary>
        [DispId(0x6002032c), MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_Phone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, Optional, DefaultParameterValue((short) 5), MarshalAs(UnmanagedType.U2)] ref short Master, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// MasterHP is an optional ref bool with no declared default, while Pwr defaults to an
        /// empty string.
        /// </summary>
        [DispId(0x6002032d), MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteGsmLog([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref bool MasterHP);
        /// <summary>
        /// NumLog defaults to 0xffff, which is 65535 and fits in the 32-bit int, so omitting it
        /// sends 65535.
        /// </summary>
        [DispId(0x6002032e), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadGsmLog([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref bool MasterHP, [In, Out, Optional, DefaultParameterValue(0xffff)] ref int NumLog);
        /// <summary>
        /// MasterHP here is a U2-marshaled short that defaults to 0, whereas the GSM log members
        /// take MasterHP as a bool.
        /// </summary>
        [DispId(0x6002032f), MethodImpl(MethodImplOptions.InternalCall)]
        void CheckPhone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue((short) 0), MarshalAs(UnmanagedType.U2)] ref short MasterHP);
        [DispId(0x60020330), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadPhone([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue((short) 0), MarshalAs(UnmanagedType.U2)] ref short MasterHP);
        [DispId(0x60020331), MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteAllPhone([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue((short) 0), MarshalAs(UnmanagedType.U2)] ref short MasterHP);
        /// <summary>
        /// Only NameFile is required. MyMonth is an optional unsigned byte (U1), and MyYear and
        /// RootData are optional strings.
        /// </summary>
        [DispId(0x60020332), MethodImpl(MethodImplOptions.InternalCall)]
        void Log_Show([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [In, Out, Optional, MarshalAs(UnmanagedType.U1)] ref byte MyMonth, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string MyYear, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string RootData);
        /// <summary>
        /// Compared with Send_SMS, adds an in/out Ind between Msg and Srv. Pwr stays required.
        /// </summary>
        [DispId(0x6002033a), MethodImpl(MethodImplOptions.InternalCall)]
        void Send_SMS_HP([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// The result is marshaled as U4, an unsigned 32-bit value that C# sees as int, so
        /// 4294967295 from the server arrives as -1.
        /// </summary>
        [DispId(0x6002033d), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.U4)]
        int WordToInteger([In] int Valore);
        /// <summary>
        /// The argument and the result are both U4-marshaled ints. Passing -1 sends the bit pattern
        /// 0xFFFFFFFF, which the server reads as 4294967295.
        /// </summary>
        [return: MarshalAs(UnmanagedType.U4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6002033e)]
        int IntegertoWord([In, MarshalAs(UnmanagedType.U4)] int Value);
        /// <summary>
        /// TimeFrame is an in/out short marshaled as unsigned 16-bit (U2). Master defaults to 5, as
        /// in Enabled_Phone.
        /// </summary>
        [DispId(0x60020351), MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_PhonePass([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out, MarshalAs(UnmanagedType.U2)] ref short TimeFrame, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, Optional, DefaultParameterValue((short) 5), MarshalAs(UnmanagedType.U2)] ref short Master, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind is an in/out 32-bit int here, and Pwr defaults to an empty string.
        /// </summary>
        [DispId(0x60020354), MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Band([In] short NBand, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// StartHour and StopHour are required in/out strings. Pwr is optional with no declared
        /// default.
        /// </summary>
        [DispId(0x60020355), MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Band([In] short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out] ref short Address, [In, Out] ref short Svr, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// Master goes by value; Line, Ballast and Value are in/out shorts; Pwr defaults to an
        /// empty string. DALI_OnOff_Group below differs only in taking Group.
        /// </summary>
        [DispId(0x60020358), MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_OnOff_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x60020359), MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_OnOff_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// level and Fade are in/out bytes marshaled as U1, so each ranges from 0 to 255.
        /// DALI_Dimmer_Group below differs only in taking Group instead of Ballast.
        /// </summary>
        [DispId(0x6002035a), MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out, MarshalAs(UnmanagedType.U1)] ref byte level, [In, Out, MarshalAs(UnmanagedType.U1)] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x6002035b), MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out, MarshalAs(UnmanagedType.U1)] ref byte level, [In, Out, MarshalAs(UnmanagedType.U1)] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// SceneL1 and SceneL2 are System.Array by ref, which COM interop marshals as SAFEARRAYs.
        /// The server may hand back different arrays, so the caller's references can change after
        /// the call.
        /// </summary>
        [DispId(0x6002035c), MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Go_To_Scene([In] short Master, [In, Out] ref Array SceneL1, [In, Out] ref Array SceneL2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x6002035d), MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadStatusDALI([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Every parameter is in/out, including Master, and Cmd is a 32-bit int. SendFillPacked
        /// further down takes Master by value and Cmd as a short.
        /// </summary>
        [DispId(0x60020370), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FillPacket([In, Out] ref short Master, [In, Out] ref short Node, [In, Out, MarshalAs(UnmanagedType.VariantBool)] ref bool PacWrite, [In, Out] ref int Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd);
        /// <summary>
        /// Value is an in/out 32-bit int; Pwr defaults to an empty string.
        /// </summary>
        [DispId(0x6002037b), MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x6002037c), MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [DispId(0x6002037d), MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x6002037e), MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [DispId(0x6002037f), MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Scenery_AV([In] short Master, [In, Out] ref short Scenery, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// IR_Command travels as a SAFEARRAY by ref, so the server may replace the caller's array.
        /// </summary>
        [DispId(0x60020380), MethodImpl(MethodImplOptions.InternalCall)]
        void IR_Command_AV([In] short Master, [In, Out] ref Array IR_Command, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x6002038b), MethodImpl(MethodImplOptions.InternalCall)]
        void Reset_AV([In] short Master, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Returns a 32-bit int from a by-value short, while Master and Node may be rewritten.
        /// </summary>
        [DispId(0x6002038f), MethodImpl(MethodImplOptions.InternalCall)]
        int VirtualCpu_Address([In] short CPU_Address, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Srv);
        /// <summary>
        /// Value is a by-value optional string with an empty default, so StandbySvr() can be called
        /// with no arguments. Code is an optional in/out string.
        /// </summary>
        [DispId(0x6002039a), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        bool StandbySvr([In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Value, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        [DispId(0x600203ae), MethodImpl(MethodImplOptions.InternalCall)]
        void Status([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Register and the result are U4-marshaled, so values above 2147483647 appear negative in
        /// C#. Bit is an unsigned byte, and Value crosses as VARIANT_BOOL.
        /// </summary>
        [DispId(0x600203c2), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.U4)]
        int WriteBit([In, MarshalAs(UnmanagedType.U4)] int Register, [In, Out, MarshalAs(UnmanagedType.U1)] ref byte Bit, [In, Out, MarshalAs(UnmanagedType.VariantBool)] ref bool Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Code);
        /// <summary>
        /// SendWrite is a required in/out bool. Pwr is the only optional parameter, and unlike the
        /// other Pwr parameters it has a non-empty declared default, which is sent whenever the
        /// caller omits it.
        /// </summary>
        [DispId(0x600203d7), MethodImpl(MethodImplOptions.InternalCall)]
        void SendFillPacked([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out] ref short Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In, Out] ref bool SendWrite, [In, Out, Optional, DefaultParameterValue("PASSWORD_PLACEHOLDER"), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x600203e2), MethodImpl(MethodImplOptions.InternalCall)]
        void SendEnabled([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Attachment defaults to an empty string when omitted, while Pwr, also optional, has no
        /// declared default. Subject and Msg are required in/out strings.
        /// </summary>
        [DispId(0x600203ec), MethodImpl(MethodImplOptions.InternalCall)]
        void Service_Email([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Subject, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Attachment, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// NBand is in/out here, unlike Read_Band, where it goes by value.
        /// </summary>
        [DispId(0x600203f7), MethodImpl(MethodImplOptions.InternalCall)]
        void Read_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// StartHour, StartMinute, StopHour and StopMinute are separate required in/out strings,
        /// and Pwr defaults to an empty string.
        /// </summary>
        [DispId(0x600203f8), MethodImpl(MethodImplOptions.InternalCall)]
        void Set_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
    }
}
