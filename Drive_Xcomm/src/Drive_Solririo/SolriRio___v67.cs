/*
 * Declares a COM import interface through which managed code calls a registered COM server. Each
 * member is an InternalCall stub that the runtime dispatches by its DispId. The runtime marshals
 * the arguments, which are mostly BSTR strings, shorts, ints and VARIANT_BOOL booleans, and
 * converts the server's result back. The interface stores nothing itself; the DisabledServer
 * property reads and writes a value held by the server. Most members take a by-value first
 * argument followed by in/out refs, often ending in optional refs that C# lets a COM call omit.
 */
namespace Drive_Solririo
{
    using System;
    using Drive_Xcomm;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The runtime binds this interface to the registered COM server by this Guid. Changing the
    /// Guid, or adding, removing or reordering members, breaks the binding unless the server's type
    /// library changes the same way.
    /// </summary>
    [ComImport, TypeLibType((short) 0x10), Guid("38b20fd6-03c2-4294-a8b9-4db788848f68")]
    public interface SolriRio___v67
    {
        /// <summary>
        /// The getter and the setter share one DispId, as a COM property get/put pair does. Giving
        /// them different IDs would detach one side.
        /// </summary>
        [DispId(0x68030000)]
        bool DisabledServer { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] [param: In] set; }

        /// <summary>
        /// Every "[In, Out] ref" argument may be overwritten by the server. Callers must pass
        /// variables and must not rely on their values being unchanged after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030006)]
        void Enabled_Card([In] int NCard, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr, [In, Out, Optional] ref short Delay);
        /// <summary>
        /// ReadCard takes VAddress as an int by value, the same width as the ref int VAddress of
        /// Enabled_Card; Pwr is an optional ref BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030007)]
        void ReadCard([In] int VAddress, [In, Out] ref short Svr, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// Takes no arguments; the server's VARIANT_BOOL result is converted to a managed bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030008)]
        bool ConnectSRV();
        /// <summary>
        /// Same empty signature as ConnectSRV under its own DispId, so the two calls reach
        /// different server methods.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030009)]
        bool ConnectWS();
        /// <summary>
        /// Send_SMS, Send_E_Mail and Send_Fax share one signature in which only the destination is
        /// by value; Msg, Srv and Pwr are required in/out refs.
        /// </summary>
        [DispId(0x6003000f), MethodImpl(MethodImplOptions.InternalCall)]
        void Send_SMS([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Same parameter layout as Send_SMS. Unlike the optional Pwr of the card methods, this Pwr
        /// is required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030010)]
        void Send_E_Mail([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Because these three send methods differ only in DispId, swapping one call for another
        /// still compiles.
        /// </summary>
        [DispId(0x60030011), MethodImpl(MethodImplOptions.InternalCall)]
        void Send_Fax([In, MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// MarshalAs(Struct) on an object return means the result comes back as a VARIANT. Its
        /// runtime type depends on the server, so callers should test the type before casting.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x60030017), MethodImpl(MethodImplOptions.InternalCall)]
        object LocalVoice([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out, Optional] ref short Voice);
        /// <summary>
        /// Like LocalVoice, this returns a VARIANT. If the optional Voice is omitted, C# fills it
        /// with the short type's default, zero.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030018)]
        object VoiceOnTheNet([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out, Optional] ref short Voice);
        /// <summary>
        /// Also returns a VARIANT. C# lets a COM call omit ref on Port and Msg, but a temporary
        /// then receives the server's written value and it is lost.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001f)]
        object WriteSocket([In, MarshalAs(UnmanagedType.BStr)] string IP, [In, Out] ref int Port, [In, MarshalAs(UnmanagedType.BStr), Out] ref string Msg, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// Pass goes by value, and the server's BSTR reply is converted to a managed string.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60030026), MethodImpl(MethodImplOptions.InternalCall)]
        string SendPassword([In, MarshalAs(UnmanagedType.BStr)] string Pass);
        /// <summary>
        /// This member takes a short VAddress and a short Srv, while the next two take int for
        /// both. The ref variables must match each declaration exactly.
        /// </summary>
        [DispId(0x6003002d), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadNumTransAux([In] short VAddress, [In, Out] ref short Srv);
        /// <summary>
        /// Here both VAddress and Srv are ints, so a short Srv variable, as most members use, does
        /// not compile.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002e)]
        void ReadLogCard([In] int VAddress, [In, Out] ref int Srv);
        /// <summary>
        /// As in ReadLogCard, Srv is a ref int. Pwr has no Optional attribute, so it must be
        /// supplied.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002f)]
        void DeleteAllMemoryAux([In] int VAddress, [In, Out] ref int Srv, [MarshalAs(UnmanagedType.BStr), In, Out] ref string Pwr);
        /// <summary>
        /// Takes no arguments and returns a 16-bit short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030037)]
        short MaxSrv();
        /// <summary>
        /// Same short-returning, no-argument shape as MaxSrv under its own DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030038)]
        short MaxPlc();
        /// <summary>
        /// Ind is a short by value, Srv is the only ref, and the result is an int.
        /// </summary>
        [DispId(0x60030039), MethodImpl(MethodImplOptions.InternalCall)]
        int PlcType([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// ShortDt, Value and Code are optional refs. An omitted ShortDt is sent as false, and
        /// omitted strings take the string type's default.
        /// </summary>
        [DispId(0x6003003a), MethodImpl(MethodImplOptions.InternalCall)]
        int DT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool ShortDt, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string Value, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string Code);
        /// <summary>
        /// Address is a short here rather than a BSTR. Value and Code are the same optional ref
        /// pair that DT, WR and SV use.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003b)]
        string WK0([In] short Address, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// PLC_IN and PLC_OUT share one signature: a BSTR Address by value, then ref Ind and Srv,
        /// with a bool result.
        /// </summary>
        [DispId(0x6003003e), MethodImpl(MethodImplOptions.InternalCall)]
        bool PLC_IN([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Only the DispId separates this member from PLC_IN, so that value decides which server
        /// method runs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003f)]
        bool PLC_OUT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// WR returns bool, while SV returns int for the same five parameters, so switching between
        /// them changes the result type.
        /// </summary>
        [DispId(0x60030042), MethodImpl(MethodImplOptions.InternalCall)]
        bool WR([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Same parameters as WR, with an int result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030043)]
        int SV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// EV keeps SV's first three parameters, drops the optional Value and Code, and returns an
        /// int.
        /// </summary>
        [DispId(0x60030044), MethodImpl(MethodImplOptions.InternalCall)]
        int EV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// WK1 has no Srv ref, so Value and Code follow Address directly, and positional arguments
        /// written for WK0 do not fit.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030045)]
        string WK1([In] short Address, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// MX stops at Srv, while MY adds the optional Value and Code; both take a BSTR Address and
        /// return bool.
        /// </summary>
        [DispId(0x60030046), MethodImpl(MethodImplOptions.InternalCall)]
        bool MX([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Same first three parameters as MX, followed by the optional Value and Code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030047)]
        bool MY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// IH and OH take Address as a short, whereas MX and MY take it as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030048)]
        bool IH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// OH is IH's parameter list plus the optional Value and Code refs.
        /// </summary>
        [DispId(0x60030049), MethodImpl(MethodImplOptions.InternalCall)]
        bool OH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// WL has the same five parameters and the same bool result as WR and WY.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004c)]
        bool WL([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// LDT repeats DT's parameter list and int result under a different DispId.
        /// </summary>
        [DispId(0x6003004d), MethodImpl(MethodImplOptions.InternalCall)]
        int LDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool ShortDt, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string Code);
        /// <summary>
        /// Ind goes by value and Srv by ref, followed by the optional Value and Code; the result is
        /// a bool.
        /// </summary>
        [DispId(0x6003004e), MethodImpl(MethodImplOptions.InternalCall)]
        bool K0([In] short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// K1 drops Srv from K0's list, which moves Value into the second position.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004f)]
        bool K1([In] short Ind, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Point goes by value and the result is a BSTR; Value and Code are both optional refs.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x6003005f), MethodImpl(MethodImplOptions.InternalCall)]
        string DataPoint([In, MarshalAs(UnmanagedType.BStr)] string Point, [MarshalAs(UnmanagedType.BStr), Optional, In, Out] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Takes one by-value BSTR and returns the server's BSTR reply.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x6003006f), MethodImpl(MethodImplOptions.InternalCall)]
        string Send_Log([In, MarshalAs(UnmanagedType.BStr)] string Msg);
        /// <summary>
        /// No arguments and a short result, the same shape as MaxSrv and MaxPlc.
        /// </summary>
        [DispId(0x60030077), MethodImpl(MethodImplOptions.InternalCall)]
        short MaxEny();
        /// <summary>
        /// Ind goes by value and Srv by ref; the result comes back as a BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030080)]
        string EnergyData([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// The by-value Value string comes first, then ref Ind and Srv. Code is the only optional
        /// argument.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60030081), MethodImpl(MethodImplOptions.InternalCall)]
        string AuxEnergy([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string Code);
        /// <summary>
        /// Takes a short Address and a ref short Srv and returns a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030082)]
        short CPU_Address([In] short Address, [In, Out] ref short Srv);
        /// <summary>
        /// Num_card goes by value, level, Data and Ora are required ref BSTRs, and XData1 and
        /// XData2 are optional; the result is a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003008a)]
        short Local_card([In, MarshalAs(UnmanagedType.BStr)] string Num_card, [MarshalAs(UnmanagedType.BStr), In, Out] ref string level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [MarshalAs(UnmanagedType.BStr), In, Out] ref string Ora, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string XData1, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string XData2);
        /// <summary>
        /// Set_Fasce and Set_Band share one shape: a short by value, two required ref BSTRs, ref
        /// Address and Svr, and an optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003008b)]
        void Set_Fasce([In] short Num_Fascia, [MarshalAs(UnmanagedType.BStr), In, Out] ref string Inizio, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Fine, [In, Out] ref short Address, [In, Out] ref short Svr, [MarshalAs(UnmanagedType.BStr), Optional, In, Out] ref string Pwr);
        /// <summary>
        /// Code is an int by value, Srv is a ref, and Data is an optional BSTR.
        /// </summary>
        [DispId(0x60030093), MethodImpl(MethodImplOptions.InternalCall)]
        void Busy([In] int Code, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), Optional, In, Out] ref string Data);
        /// <summary>
        /// Srv is optional, so a call can pass NameFile alone.
        /// </summary>
        [DispId(0x60030094), MethodImpl(MethodImplOptions.InternalCall)]
        void FrameCapture([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [Optional, In, Out] ref short Srv);
        /// <summary>
        /// TimeRecorder goes by value, but NameFile is a ref BSTR that the server may rewrite. Srv
        /// is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030095)]
        void VideoCapture([In] short TimeRecorder, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [Optional, In, Out] ref short Srv);
        /// <summary>
        /// Value is a short by value, so it cannot exceed 32767. Srv is optional.
        /// </summary>
        [DispId(0x60030096), MethodImpl(MethodImplOptions.InternalCall)]
        void SetUpperLimit([In] short Value, [Optional, In, Out] ref short Srv);
        /// <summary>
        /// Same shape as SetUpperLimit under its own DispId.
        /// </summary>
        [DispId(0x60030097), MethodImpl(MethodImplOptions.InternalCall)]
        void SetLowerLimit([In] short Value, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// Destination is an int, not a short like VideoCapture's first argument. NameFile is again
        /// a ref BSTR.
        /// </summary>
        [DispId(0x60030098), MethodImpl(MethodImplOptions.InternalCall)]
        void MyVideo([In] int Destination, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [Optional, In, Out] ref short Srv);
        /// <summary>
        /// A short CPU_Address goes in and an int comes back, the same width as the VAddress
        /// parameters of the card methods.
        /// </summary>
        [DispId(0x6003009e), MethodImpl(MethodImplOptions.InternalCall)]
        int VirtualAddress([In] short CPU_Address, [In, Out] ref short Srv);
        /// <summary>
        /// Process is an int by value and Srv a ref short; the result is a 4-byte float.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300a3)]
        float TaskTime([In] int Process, [In, Out] ref short Srv);
        /// <summary>
        /// Sends a single Command BSTR and returns the server's BSTR result.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300a4)]
        string SysCnf([MarshalAs(UnmanagedType.BStr), In] string Command);
        /// <summary>
        /// Address is a short by value, Ind and Srv are required refs, and the result is a BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300b1)]
        string MSV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// MEV is MSV with the optional Value and Code refs added.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600300b2), MethodImpl(MethodImplOptions.InternalCall)]
        string MEV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), Optional, In, Out] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Pwr here has no Optional attribute and must be passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300ba)]
        void ResetInput([In] short Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), In, Out] ref string Pwr);
        /// <summary>
        /// ValueLed goes by value, but ValueBuzzer is a ref, followed by Ind, Srv and a required
        /// Pwr.
        /// </summary>
        [DispId(0x600300c2), MethodImpl(MethodImplOptions.InternalCall)]
        void SetLedPRX([In] short ValueLed, [In, Out] ref short ValueBuzzer, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Num_Inp goes by value, followed by Ind and Srv refs and a required Pwr.
        /// </summary>
        [DispId(0x600300ca), MethodImpl(MethodImplOptions.InternalCall)]
        void ResetOneInput([In] short Num_Inp, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// WriteDSPBuzzer and WriteDSPBackLight share one signature: a by-value BSTR, then ref
        /// TimeOFF, Ind and Srv, and an optional Pwr.
        /// </summary>
        [DispId(0x600300d2), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPBuzzer([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Same signature as WriteDSPBuzzer, so the DispId alone selects the server method.
        /// </summary>
        [DispId(0x600300d3), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPBackLight([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Msg goes by value, followed by eight ref shorts in a fixed order, Num_Line, LineMode,
        /// BuzzMode, BuzzTime, LedMode, LedTime, Ind and Srv, then an optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d4)]
        void DSPWriteMsg([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out] ref short Num_Line, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// MsgL1 is passed by value, and the remaining lines are in/out refs, so the server can
        /// write back into MsgL2 and MsgL3.
        /// </summary>
        [DispId(0x600300d5), MethodImpl(MethodImplOptions.InternalCall)]
        void DSPWrite3Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [MarshalAs(UnmanagedType.BStr), In, Out] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// As in DSPWrite3Msg, only the first line is by value. MsgL2 to MsgL4 and all the mode and
        /// time arguments are refs that may change.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d6)]
        void DSPWrite4Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [MarshalAs(UnmanagedType.BStr), In, Out] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind goes by value and Srv by ref, with an optional Pwr.
        /// </summary>
        [DispId(0x600300d7), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDisplay([In] short Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string Pwr);
        /// <summary>
        /// Button goes by value, Ind and Srv by ref, and Pwr is optional.
        /// </summary>
        [DispId(0x600300df), MethodImpl(MethodImplOptions.InternalCall)]
        void ResetButtonDSP([In] short Button, [In, Out] ref short Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string Pwr);
        /// <summary>
        /// Keeps SysCnf's by-value Command, adds an optional Value ref, and returns a BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300f0)]
        string SysCnfAux([In, MarshalAs(UnmanagedType.BStr)] string Command, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// Same shape as SysCnfAux under another DispId.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600300f1), MethodImpl(MethodImplOptions.InternalCall)]
        string SysCnfPlc([In, MarshalAs(UnmanagedType.BStr)] string Command, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// Sends one BSTR and returns nothing.
        /// </summary>
        [DispId(0x600300f2), MethodImpl(MethodImplOptions.InternalCall)]
        void ProcessName([In, MarshalAs(UnmanagedType.BStr)] string Name);
        /// <summary>
        /// Even the first argument, WordOut, is an in/out ref BSTR here, unlike most members, whose
        /// first argument goes by value.
        /// </summary>
        [DispId(0x600300fa), MethodImpl(MethodImplOptions.InternalCall)]
        void SetAllOutput([In, Out, MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Code is an int by value, followed by Ind and Srv refs, then the optional Value and Pwr
        /// BSTRs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300fb)]
        void SubCode([In] int Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Value is a short by value, Ind and Srv are refs, and Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300fc)]
        void ReadLogCassaforte([In] short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Widths are mixed: CodeImp, CardNum, Data1 and Data2 are ints, level and Timeframes are
        /// shorts, and FlagControl, DateScad and HourScad are BSTRs.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030112)]
        string WriteCard([In] int CodeImp, [In, Out] ref int CardNum, [In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In, Out] ref short Timeframes, [Optional, In, Out] ref int Data1, [Optional, In, Out] ref int Data2);
        /// <summary>
        /// CodeB and LivB are optional and come after Pwr, so named arguments are clearer than
        /// counting positions.
        /// </summary>
        [DispId(0x6003011b), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteValidCode([In] int CodeA, [In, Out] ref short LivA, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Optional, In, Out] ref int CodeB, [Optional, In, Out] ref short LivB);
        /// <summary>
        /// value1 and value2 are required refs before Ind and Srv. Code and value3 to Value8 are
        /// optional, so a call can supply from two to eight values.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030126)]
        string MDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value2, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string value3, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value4, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value5, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value6, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value7, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value8);
        /// <summary>
        /// Value is an int by value, Ind and Srv are refs, and Pwr is optional.
        /// </summary>
        [DispId(0x6003012f), MethodImpl(MethodImplOptions.InternalCall)]
        void SetOutPrx([In] int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), Optional, In, Out] ref string Pwr);
        /// <summary>
        /// WY has the same parameters and bool result as WR and WL.
        /// </summary>
        [DispId(0x6003013e), MethodImpl(MethodImplOptions.InternalCall)]
        bool WY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Takes one BSTR and returns a single byte.
        /// </summary>
        [DispId(0x60030147), MethodImpl(MethodImplOptions.InternalCall)]
        byte ByteDecode([MarshalAs(UnmanagedType.BStr), In] string CodeByte);
        /// <summary>
        /// A by-value BSTR is followed by Ind and Srv refs and an optional Pwr.
        /// </summary>
        [DispId(0x60030150), MethodImpl(MethodImplOptions.InternalCall)]
        void CommandScene([MarshalAs(UnmanagedType.BStr), In] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind goes by value and Srv by ref; nothing is returned.
        /// </summary>
        [DispId(0x60030151), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDimmer([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Register goes by value and Value by ref, both shorts, followed by Ind, Srv and an
        /// optional Pwr.
        /// </summary>
        [DispId(0x60030152), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDimmer([In] short Register, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Takes no arguments and returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015b)]
        void StartServer();
        /// <summary>
        /// Same empty signature as StartServer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015c)]
        void StartWorkstation();
        /// <summary>
        /// myName goes by value, ISActive is a ref bool that the server may set, and the result is
        /// an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015d)]
        int SerchApp([MarshalAs(UnmanagedType.BStr), In] string myName, [In, Out] ref bool ISActive);
        /// <summary>
        /// lForm is exposed to the server as an IDispatch pointer by ref, so the server may replace
        /// the reference the caller holds.
        /// </summary>
        [DispId(0x60030177), MethodImpl(MethodImplOptions.InternalCall)]
        void LockMouse([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lForm);
        /// <summary>
        /// Takes no arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030178)]
        void UnlockMouse();
        /// <summary>
        /// Flag is a short by value, Srv a ref, and Value optional; the result is a bool.
        /// </summary>
        [DispId(0x60030189), MethodImpl(MethodImplOptions.InternalCall)]
        bool Ext_Process_Flag([In] short Flag, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// WriteEnabledCnfDSP and WriteDSPSetting share one shape: a by-value BSTR, Ind and Srv
        /// refs, and an optional Pwr.
        /// </summary>
        [DispId(0x60030192), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteEnabledCnfDSP([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), Optional, In, Out] ref string Pwr);
        /// <summary>
        /// Same shape as WriteEnabledCnfDSP.
        /// </summary>
        [DispId(0x60030193), MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPSetting([In, MarshalAs(UnmanagedType.BStr)] string Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string Pwr);
        /// <summary>
        /// Cmd goes by value, Id and Srv are refs, and Value is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003019c)]
        void MultimediaPlayer([In, MarshalAs(UnmanagedType.BStr)] string Cmd, [In, Out] ref short Id, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Value);
        /// <summary>
        /// A short key goes by value, followed by four required ref BSTRs; the result is a BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x6003019e), MethodImpl(MethodImplOptions.InternalCall)]
        string IntSyswin([In] short key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name1, [MarshalAs(UnmanagedType.BStr), In, Out] ref string name2, [MarshalAs(UnmanagedType.BStr), In, Out] ref string nameValue, [MarshalAs(UnmanagedType.BStr), In, Out] ref string Value);
        /// <summary>
        /// CounterIn1, CounterIn2 and CounterIn3 share one signature, a short Ind and a ref Srv,
        /// and return a BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600301a8), MethodImpl(MethodImplOptions.InternalCall)]
        string CounterIn1([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Same signature as CounterIn1.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600301a9), MethodImpl(MethodImplOptions.InternalCall)]
        string CounterIn2([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Same signature as CounterIn1.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600301aa), MethodImpl(MethodImplOptions.InternalCall)]
        string CounterIn3([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Has the same parameters as the CounterIn members but returns nothing.
        /// </summary>
        [DispId(0x600301ab), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadCounter([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Takes no arguments and returns a BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301ac)]
        string ObjVersion();
        /// <summary>
        /// NumReg comes before Ind. An omitted Value uses its DefaultParameterValue, while an
        /// omitted Code takes the string type's default.
        /// </summary>
        [DispId(0x600301bb), MethodImpl(MethodImplOptions.InternalCall)]
        int DTHP([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short NumReg, [In, Out] ref short Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), In, Out, Optional, DefaultParameterValue("")] ref string Value, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string Code);
        /// <summary>
        /// Returns a Flag rather than bool or int, so the caller receives that type directly.
        /// </summary>
        [DispId(0x600301bc), MethodImpl(MethodImplOptions.InternalCall)]
        Flag HP_ReadIO([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Registry goes by value, and Root, key, Section and nameValue are required refs. Value is
        /// optional with an asterisk as its DefaultParameterValue.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600301c6), MethodImpl(MethodImplOptions.InternalCall)]
        string XML([In, MarshalAs(UnmanagedType.BStr)] string Registry, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Root, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Section, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [MarshalAs(UnmanagedType.BStr), Optional, In, Out, DefaultParameterValue("*")] ref string Value);
        /// <summary>
        /// Buffer is an int by value; the result is a 4-byte float.
        /// </summary>
        [DispId(0x600301d9), MethodImpl(MethodImplOptions.InternalCall)]
        float BufferCount([In] int Buffer, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Pause has a C# default, so omitting it sends 10.
        /// </summary>
        [DispId(0x600301db), MethodImpl(MethodImplOptions.InternalCall)]
        void CallFilter([In] int Pause = 10);
        /// <summary>
        /// Index goes by value, Ind and Srv by ref, and Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301e6)]
        void ReadDaikinMode([In] short Index, [In, Out] ref short Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), Optional, In, Out] ref string Pwr);
        /// <summary>
        /// Command is an int, and Value is a required ref BSTR before Ind and Srv; none of the
        /// arguments is optional.
        /// </summary>
        [DispId(0x600301f1), MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadConfiguration([In] int Command, [MarshalAs(UnmanagedType.BStr), In, Out] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Adds a required Pwr ref after HP_ReadConfiguration's four parameters.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f2)]
        void HP_WriteConfiguration([In] int Command, [MarshalAs(UnmanagedType.BStr), In, Out] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// DayWeek goes by value, and Master, Node, Ind and Srv are ref shorts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f3)]
        void HP_ReadChrono([In] short DayWeek, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Takes fifteen arguments: Master by value; Node, Group, Hour1 to Hour8, DayWeek, Ind and
        /// Srv as ref shorts; and a required Pwr. DayWeek comes after the hours here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f4)]
        void HP_WriteChrono([In] short Master, [In, Out] ref short Node, [In, Out] ref short Group, [In, Out] ref short Hour1, [In, Out] ref short Hour2, [In, Out] ref short Hour3, [In, Out] ref short Hour4, [In, Out] ref short Hour5, [In, Out] ref short Hour6, [In, Out] ref short Hour7, [In, Out] ref short Hour8, [In, Out] ref short DayWeek, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// ResetOneInput's list, with MasterIO, SlaveIO and a ref bool IS_Slave inserted before
        /// Ind.
        /// </summary>
        [DispId(0x600301f5), MethodImpl(MethodImplOptions.InternalCall)]
        void ResetOneInputIO([In] short Num_Inp, [In, Out] ref short MasterIO, [In, Out] ref short SlaveIO, [In, Out] ref bool IS_Slave, [In, Out] ref short Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), In, Out] ref string Pwr);
        /// <summary>
        /// Mode is a byte by value, followed by six ref shorts; Attended and Pwr are optional, and
        /// Pwr has a default.
        /// </summary>
        [DispId(0x60030200), MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_SetValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Value, [In, Out] ref short Delay1, [In, Out] ref short Delay2, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out] ref bool Attended, [Optional, In, Out, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// DMX_ReadValue and DMX_ReadDefaultValue share one signature: a byte Mode, then ref
        /// Channel, Ind and Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030201)]
        void DMX_ReadValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Same signature as DMX_ReadValue.
        /// </summary>
        [DispId(0x60030202), MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_ReadDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Here Value is a ref byte, while DMX_SetValue takes a ref short, so a variable declared
        /// for one call does not compile in the other.
        /// </summary>
        [DispId(0x60030203), MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_WriteDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref byte Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), In, Out, Optional, DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Ind goes by value and Srv by ref; Pwr is optional with a default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030204)]
        void DMX_Reset([In] short Ind, [In, Out] ref short Srv, [Optional, In, Out, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// WriteValue and ReadValue share one signature in which Ind is a ref int, not a ref short
        /// as in most members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003020f)]
        void WriteValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [Optional, In, Out, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Same parameters as WriteValue.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030210)]
        void ReadValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [Optional, In, Out, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Takes an int and returns a Flag, the same type HP_ReadIO returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030211)]
        Flag WordDecode([In] int WordValue);
        /// <summary>
        /// Follows Enabled_Card's shape with a BSTR NPhone in place of the int NCard. An omitted
        /// Master sends 5, and Pwr follows it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021c)]
        void Enabled_Phone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, Optional, DefaultParameterValue((short) 5)] ref short Master, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind is an int by value, Pwr has a default, and MasterHP is a bool here.
        /// </summary>
        [DispId(0x6003021d), MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteGsmLog([In] int Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), In, Out, Optional, DefaultParameterValue("")] ref string Pwr, [Optional, In, Out] ref bool MasterHP);
        /// <summary>
        /// Adds an optional NumLog int with a default of 0xffff; MasterHP is again a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021e)]
        void ReadGsmLog([In] int Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr, [Optional, In, Out] ref bool MasterHP, [Optional, In, Out, DefaultParameterValue(0xffff)] ref int NumLog);
        /// <summary>
        /// MasterHP is a short with a default of 0 here and in ReadPhone and DeleteAllPhone, unlike
        /// the bool of the GSM log members.
        /// </summary>
        [DispId(0x6003021f), MethodImpl(MethodImplOptions.InternalCall)]
        void CheckPhone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref int Ind, [In, Out] ref short Srv, [Optional, In, Out, DefaultParameterValue((short) 0)] ref short MasterHP);
        /// <summary>
        /// Ind is an int by value, Srv a ref, and MasterHP an optional short.
        /// </summary>
        [DispId(0x60030220), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadPhone([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue((short) 0)] ref short MasterHP);
        /// <summary>
        /// Same parameters as ReadPhone.
        /// </summary>
        [DispId(0x60030221), MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteAllPhone([In] int Ind, [In, Out] ref short Srv, [Optional, In, Out, DefaultParameterValue((short) 0)] ref short MasterHP);
        /// <summary>
        /// MyMonth is an optional ref byte, while MyYear and RootData are optional ref BSTRs, so
        /// the year travels as text and the month as a number.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030222)]
        void Log_Show([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [In, Out, Optional] ref byte MyMonth, [MarshalAs(UnmanagedType.BStr), Optional, In, Out] ref string MyYear, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string RootData);
        /// <summary>
        /// Compared with Send_SMS, Ind is inserted between Msg and Srv, and Pwr is required.
        /// </summary>
        [DispId(0x6003022a), MethodImpl(MethodImplOptions.InternalCall)]
        void Send_SMS_HP([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), In, Out] ref string Pwr);
        /// <summary>
        /// Takes and returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030235)]
        int WordToInteger([In] int Valore);
        /// <summary>
        /// Same int-to-int shape as WordToInteger.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030236)]
        int IntegertoWord([In] int Value);
        /// <summary>
        /// Enabled_Phone with a ref short TimeFrame inserted after Activity, which shifts every
        /// later positional argument by one.
        /// </summary>
        [DispId(0x60030241), MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_PhonePass([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref short TimeFrame, [In, Out] ref int VAddress, [In, Out] ref short Svr, [Optional, In, Out, DefaultParameterValue((short) 5)] ref short Master, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// NBand goes by value, Ind is a ref int, Srv is a ref short, and Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003024c)]
        void Read_Band([In] short NBand, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Has the same parameter types and order as Set_Fasce.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003024d)]
        void Set_Band([In] short NBand, [MarshalAs(UnmanagedType.BStr), In, Out] ref string StartHour, [MarshalAs(UnmanagedType.BStr), In, Out] ref string StopHour, [In, Out] ref short Address, [In, Out] ref short Svr, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string Pwr);
        /// <summary>
        /// DALI_OnOff_Ballast and DALI_OnOff_Group share one signature: Master by value, then Line,
        /// the target, Value, Ind and Srv as ref shorts, and an optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030258)]
        void DALI_OnOff_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Same types as DALI_OnOff_Ballast, with Group as the third parameter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030259)]
        void DALI_OnOff_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), In, Out, Optional, DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// level and Fade are ref bytes, each ranging from 0 to 255, while Line and Ballast stay
        /// shorts.
        /// </summary>
        [DispId(0x6003025a), MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Same types as DALI_Dimmer_Ballast, with Group in place of Ballast.
        /// </summary>
        [DispId(0x6003025b), MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// SceneL1 and SceneL2 are ref System.Array, so the server may replace either array, and
        /// this declaration fixes no element type.
        /// </summary>
        [DispId(0x6003025c), MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Go_To_Scene([In] short Master, [In, Out] ref Array SceneL1, [In, Out] ref Array SceneL2, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind goes by value and Srv by ref.
        /// </summary>
        [DispId(0x6003025d), MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadStatusDALI([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Every argument here is a ref, including Master, and Cmd is an int; SendFillPacked takes
        /// Master by value and Cmd as a short.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030270)]
        string FillPacket([In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref bool PacWrite, [In, Out] ref int Cmd, [MarshalAs(UnmanagedType.BStr), In, Out] ref string subCmd);
        /// <summary>
        /// Value is a ref int, while Zone, Ind and Srv are ref shorts.
        /// </summary>
        [DispId(0x6003027b), MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), In, Out, Optional, DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Master goes by value, and Zone, Ind and Srv by ref.
        /// </summary>
        [DispId(0x6003027c), MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Compared with Set_Digital_AV, a ref short Command is added before the int Value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027d)]
        void Set_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Read_Digital_AV with Command added after Zone.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027e)]
        void Read_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Master goes by value, Scenery, Ind and Srv by ref, and Pwr is optional.
        /// </summary>
        [DispId(0x6003027f), MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Scenery_AV([In] short Master, [In, Out] ref short Scenery, [In, Out] ref short Ind, [In, Out] ref short Srv, [MarshalAs(UnmanagedType.BStr), DefaultParameterValue(""), Out, In, Optional] ref string Pwr);
        /// <summary>
        /// IR_Command is a ref System.Array that the server may replace.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030280)]
        void IR_Command_AV([In] short Master, [In, Out] ref Array IR_Command, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Master goes by value, Ind and Srv by ref, and Pwr is optional.
        /// </summary>
        [DispId(0x6003028b), MethodImpl(MethodImplOptions.InternalCall)]
        void Reset_AV([In] short Master, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Extends VirtualAddress with Master and Node refs between CPU_Address and Srv, and also
        /// returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003029b)]
        int VirtualCpu_Address([In] short CPU_Address, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Srv);
        /// <summary>
        /// Value is by value with a DefaultParameterValue and Code is optional, so a call may pass
        /// no arguments at all.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003029e)]
        bool StandbySvr([MarshalAs(UnmanagedType.BStr), DefaultParameterValue(""), Optional, In] string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Ind goes by value and Srv by ref; nothing is returned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302a9)]
        void Status([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Register is an int, Bit a ref byte and Value a ref bool, followed by Ind and Srv; Code
        /// is optional and the result is an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302b9)]
        int WriteBit([In] int Register, [In, Out] ref byte Bit, [In, Out] ref bool Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Master goes by value, and Cmd is a ref short, with SendWrite in the place of
        /// FillPacket's PacWrite; Pwr is optional with a default.
        /// </summary>
        [DispId(0x600302c7), MethodImpl(MethodImplOptions.InternalCall)]
        void SendFillPacked([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out] ref short Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In, Out] ref bool SendWrite, [Optional, DefaultParameterValue("pippo"), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Master goes by value, Node, Ind and Srv by ref, and Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302d2)]
        void SendEnabled([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Address goes by value, and Subject and Msg are required refs; Attachment and Pwr are
        /// optional, and Attachment has a default.
        /// </summary>
        [DispId(0x600302e4), MethodImpl(MethodImplOptions.InternalCall)]
        void Service_Email([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Subject, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [Optional, In, Out, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Attachment, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// NBand is a ref here, whereas Read_Band takes it by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302ef)]
        void Read_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Start and stop hours and minutes travel as four separate ref BSTRs, whereas Set_Band
        /// passes only StartHour and StopHour.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302f0)]
        void Set_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [MarshalAs(UnmanagedType.BStr), In, Out] ref string StopHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
    }
}
