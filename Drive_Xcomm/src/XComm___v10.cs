/*
 * Declares, for the .NET runtime, the shape of an external COM automation interface so that
 * managed code can call an object that implements it. No logic runs here: each call is forwarded
 * by COM interop to the implementing object, and any state lives in that object, not in this code.
 * Most methods share one convention. A few inputs are passed by value, and the rest are passed by
 * reference so the server can read them and write new values back into the caller's variables.
 * Trailing Optional parameters may be left out of C# calls, and the compiler then supplies a
 * default. A failing HRESULT surfaces as an exception rather than as a return value.
 */
namespace Drive_Xcomm
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Casting a runtime callable wrapper to this interface makes the runtime call QueryInterface
    /// with this GUID. If the GUID is changed, those casts fail with InvalidCastException. FHidden
    /// only hides the interface from type-library browsers. No InterfaceType attribute is given, so
    /// the default dual binding applies and early-bound calls go through vtable slots in
    /// declaration order. Reordering, inserting or removing members therefore shifts every later
    /// call onto a different server method. The DispId values only matter to late-bound IDispatch
    /// callers and must match the server's.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FHidden), Guid("8E6CC096-21EA-4E50-84EF-0A5CC2B6BCD0")]
    public interface XComm___v10
    {
        /// <summary>
        /// The get and put accessors share one DispId, as IDispatch properties do. In the vtable
        /// they still take two slots, getter first and setter second, so the accessor order is part
        /// of the layout. The bool is marshalled as a VARIANT_BOOL.
        /// </summary>
        [DispId(1745027072)]
        bool DisabledServer
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(1745027072)]
            get;
            // In on the setter's value means the value only travels to the server and nothing is
            // copied back.
            [MethodImpl(MethodImplOptions.InternalCall), DispId(1745027072)]
            [param: In]
            set;
        }
        /// <summary>
        /// NCard is passed by value. Every other argument is passed by reference, so after the call
        /// the caller's Activity, VAddress and Svr variables may hold values the server wrote. Pwr
        /// and Delay are Optional and can be omitted in C#. The method has no PreserveSig
        /// attribute, so a failing HRESULT becomes a COMException even though the return type is
        /// void.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809350)]
        void Enabled_Card([In] int NCard, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref short Delay);
        /// <summary>
        /// VAddress is an int here and in ReadLogCard, but a short in ReadNumTransAux. A value such
        /// as 40000 cast down to short in an unchecked context becomes -25536, so values must be
        /// range-checked before narrowing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809351)]
        void ReadCard([In] int VAddress, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Two failure channels exist: a false result returned normally, and an exception raised
        /// from a failing HRESULT. Callers that only test the bool will not see the second one.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809352)]
        bool ConnectSRV();
        /// <summary>
        /// Has the same shape as ConnectSRV: it takes no arguments and returns a VARIANT_BOOL as a
        /// C# bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809353)]
        bool ConnectWS();
        /// <summary>
        /// PhoneNumber goes by value as a BSTR. Msg, Srv and Pwr are required ref arguments, so
        /// each call must supply assignable variables. After the call the marshaller may rebind Msg
        /// and Pwr to new strings built from the BSTRs the server returned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809359)]
        void Send_SMS([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Has the same parameter layout as Send_SMS except for the first argument. Keep the two in
        /// step if either is edited.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809360)]
        void Send_E_Mail([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Matches Send_SMS and Send_E_Mail parameter for parameter. The three differ only by
        /// vtable slot and DispId, so moving one declaration would silently redirect calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809361)]
        void Send_Fax([In, MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// UnmanagedType.Struct on an object return means a VARIANT comes back. The result may be
        /// any boxed type or null, so test it before casting.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809367)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object LocalVoice([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out, Optional] ref short Voice);
        /// <summary>
        /// Returns a VARIANT like LocalVoice and takes the same arguments. The two are told apart
        /// only by their slot and DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809368)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object VoiceOnTheNet([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out, Optional] ref short Voice);
        /// <summary>
        /// Port is a ref int and may be overwritten by the server. The VARIANT result has no fixed
        /// type, so inspect it before use.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809375)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object WriteSocket([In, MarshalAs(UnmanagedType.BStr)] string IP, [In, Out] ref int Port, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// Both the argument and the result are BSTRs. The returned string is a new managed copy of
        /// what the server produced.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809382)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SendPassword([In, MarshalAs(UnmanagedType.BStr)] string Pass);
        /// <summary>
        /// Unlike ReadCard and ReadLogCard, both VAddress and Srv are shorts here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809389)]
        void ReadNumTransAux([In] short VAddress, [In, Out] ref short Srv);
        /// <summary>
        /// Srv is an int here and in DeleteAllMemoryAux, while most methods use short. Because ref
        /// arguments must match the exact type, a short variable cannot be passed in this position.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809390)]
        void ReadLogCard([In] int VAddress, [In, Out] ref int Srv);
        /// <summary>
        /// Pwr is required here, so a string variable must be supplied even when the caller has
        /// nothing to send.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809391)]
        void DeleteAllMemoryAux([In] int VAddress, [In, Out] ref int Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Takes no arguments and returns a 16-bit value read from the server. MaxPlc and MaxEny
        /// follow the same pattern.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809399)]
        short MaxSrv();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809400)]
        short MaxPlc();
        /// <summary>
        /// Ind is an input only here, but Srv is still passed by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809401)]
        int PlcType([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// The optional ShortDt, Value and Code tail lets a single call carry either a read or
        /// extra data. Omitted arguments are filled in by the compiler, and ShortDt then goes as
        /// VARIANT_BOOL false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809402)]
        int DT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool ShortDt, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Address is a short, not the string used by DT, and the result is a BSTR. The optional
        /// Value and Code may be rewritten by the server.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809403)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK0([In] short Address, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// PLC_IN and PLC_OUT have identical signatures. Swapping their declarations would still
        /// compile but would call the other server method.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809406)]
        bool PLC_IN([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809407)]
        bool PLC_OUT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Shares the Address, Ind, Srv, Value, Code layout with MY, OH-style writes, WL and WY.
        /// The bool result is separate from any exception raised by a failing HRESULT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809410)]
        bool WR([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Takes the same arguments as WR but returns an int instead of a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809411)]
        int SV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Has the same three-argument shape as PLC_IN but returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809412)]
        int EV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Unlike WK0 there is no Srv argument, so the call carries only the address and the
        /// optional Value and Code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809413)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK1([In] short Address, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Has the same shape as PLC_IN and EV. MY, declared next, adds the Value and Code tail.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809414)]
        bool MX([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809415)]
        bool MY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// IH and OH take a short Address, where MX and MY take a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809416)]
        bool IH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809417)]
        bool OH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809420)]
        bool WL([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// LDT's signature is identical to DT's. Only the vtable slot distinguishes them, so
        /// declaration order must stay as it is.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809421)]
        int LDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool ShortDt, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Ind is passed by value here. K1, declared next, drops Srv altogether.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809422)]
        bool K0([In] short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809423)]
        bool K1([In] short Ind, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Point identifies the item by string. Value and Code are optional ref strings that the
        /// server may fill.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809439)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DataPoint([In, MarshalAs(UnmanagedType.BStr)] string Point, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Returns a new BSTR built by the server from the message it was given.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809455)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string Send_Log([In, MarshalAs(UnmanagedType.BStr)] string Msg);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809463)]
        short MaxEny();
        /// <summary>
        /// Returns a BSTR. AuxEnergy, declared next, instead takes a string Value and passes Ind by
        /// reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809472)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EnergyData([In] short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809473)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string AuxEnergy([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// The result is a short. VirtualAddress takes a short named CPU_Address and returns an
        /// int, so values travelling between the two may not fit a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809474)]
        short CPU_Address([In] short Address, [In, Out] ref short Srv);
        /// <summary>
        /// Level, Data and Ora are required ref strings. XData1 and XData2 are optional. The short
        /// result comes back separately from those outputs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809482)]
        short Local_card([In, MarshalAs(UnmanagedType.BStr)] string Num_card, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Ora, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string XData1, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string XData2);
        /// <summary>
        /// The server parameter is spelled Svr here and in several other methods, not Srv. COM
        /// matches arguments by position, but C# named arguments must use the exact spelling shown.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809483)]
        void Set_Fasce([In] short Num_Fascia, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Fine, [In, Out] ref short Address, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Data is optional and passed by reference, so a caller who omits it receives nothing
        /// back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809491)]
        void Busy([In] int Code, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Data);
        /// <summary>
        /// NameFile is passed by value here, but by reference in VideoCapture and MyVideo.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809492)]
        void FrameCapture([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [In, Out, Optional] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809493)]
        void VideoCapture([In] short TimeRecorder, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// SetUpperLimit and SetLowerLimit have identical signatures. Transposing them would
        /// compile and swap the server calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809494)]
        void SetUpperLimit([In] short Value, [In, Out, Optional] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809495)]
        void SetLowerLimit([In] short Value, [In, Out, Optional] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809496)]
        void MyVideo([In] int Destination, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// Returns a 32-bit int from a short input. Storing the result into a short VAddress
        /// argument needs a range check.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809502)]
        int VirtualAddress([In] short CPU_Address, [In, Out] ref short Srv);
        /// <summary>
        /// The single-precision float result holds about seven significant digits.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809507)]
        float TaskTime([In] int Process, [In, Out] ref short Srv);
        /// <summary>
        /// A command string goes in and a BSTR comes out. SysCnfAux and SysCnfPlc add an optional
        /// ref Value with otherwise the same shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809508)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnf([In, MarshalAs(UnmanagedType.BStr)] string Command);
        /// <summary>
        /// MSV and MEV differ only in MEV's optional Value and Code tail. Both return BSTRs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809521)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MSV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809522)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MEV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Pwr is required here, unlike the optional Pwr in most of the write methods.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809530)]
        void ResetInput([In] short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// ValueLed goes by value, while ValueBuzzer is ref and may be overwritten.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809538)]
        void SetLedPRX([In] short ValueLed, [In, Out] ref short ValueBuzzer, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809546)]
        void ResetOneInput([In] short Num_Inp, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// WriteDSPBuzzer and WriteDSPBackLight share an identical signature, so their slot order
        /// is their only distinction.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809554)]
        void WriteDSPBuzzer([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809555)]
        void WriteDSPBackLight([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Seven adjacent ref short arguments mean a transposed pair still compiles. Named
        /// arguments guard against that. Only Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809556)]
        void DSPWriteMsg([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out] ref short Num_Line, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Only the first line's text goes by value. MsgL2 and MsgL3 are required ref strings, and
        /// DSPWrite4Msg adds MsgL4 in the same way.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809557)]
        void DSPWrite3Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809558)]
        void DSPWrite4Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809559)]
        void ReadDisplay([In] short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809567)]
        void ResetButtonDSP([In] short Button, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Shares its shape with SysCnfPlc, declared next. The two are told apart only by slot and
        /// DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809584)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfAux([In, MarshalAs(UnmanagedType.BStr)] string Command, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809585)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfPlc([In, MarshalAs(UnmanagedType.BStr)] string Command, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809586)]
        void ProcessName([In, MarshalAs(UnmanagedType.BStr)] string Name);
        /// <summary>
        /// WordOut is a required ref string, so the server may replace it with a different string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809594)]
        void SetAllOutput([In, Out, MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809595)]
        void SubCode([In] int Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809596)]
        void ReadLogCassaforte([In] short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Data1 and Data2 are optional ref ints. The BSTR result is returned apart from the ref
        /// outputs such as CardNum and level.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809618)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WriteCard([In] int CodeImp, [In, Out] ref int CardNum, [In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In, Out] ref short Timeframes, [In, Out, Optional] ref int Data1, [In, Out, Optional] ref int Data2);
        /// <summary>
        /// The optional tail is Pwr, then CodeB, then LivB. To send CodeB while omitting Pwr, use a
        /// named argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809627)]
        void WriteValidCode([In] int CodeA, [In, Out] ref short LivA, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref int CodeB, [In, Out, Optional] ref short LivB);
        /// <summary>
        /// The order of the optional tail is Code first, then value3 to Value8. In a positional
        /// call the sixth argument therefore lands in Code, not value3.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809638)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string value3, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value4, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value5, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value6, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value7, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value8);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809647)]
        void SetOutPrx([In] int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Its signature matches WR's exactly. Only the vtable slot separates the two.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809662)]
        bool WY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Turns a string into a single byte, from 0 to 255, computed by the server.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809671)]
        byte ByteDecode([In, MarshalAs(UnmanagedType.BStr)] string CodeByte);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809680)]
        void CommandScene([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809681)]
        void ReadDimmer([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Register is passed by value and Value by reference, so the server may write back the
        /// value it applied.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809682)]
        void WriteDimmer([In] short Register, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// StartServer and StartWorkstation take no arguments and return nothing. Any failure
        /// arrives only as an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809691)]
        void StartServer();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809692)]
        void StartWorkstation();
        /// <summary>
        /// ISActive is a ref bool, marshalled as VARIANT_BOOL, that the server writes. The int
        /// result is returned separately.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809693)]
        int SerchApp([In, MarshalAs(UnmanagedType.BStr)] string myName, [In, Out] ref bool ISActive);
        /// <summary>
        /// lForm is marshalled as an IDispatch pointer and passed by reference, so the server may
        /// replace the caller's reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809719)]
        void LockMouse([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lForm);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809720)]
        void UnlockMouse();
        /// <summary>
        /// Value is optional here and comes after Srv, unlike in methods where Value precedes Code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809737)]
        bool Ext_Process_Flag([In] short Flag, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809746)]
        void WriteEnabledCnfDSP([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809747)]
        void WriteDSPSetting([In, MarshalAs(UnmanagedType.BStr)] string Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Id is a ref short and may be rewritten by the server in the same way as Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809756)]
        void MultimediaPlayer([In, MarshalAs(UnmanagedType.BStr)] string Cmd, [In, Out] ref short Id, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// Key goes by value, while all four strings are required ref arguments. The result is
        /// another BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809758)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IntSyswin([In] short key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// CounterIn1, CounterIn2 and CounterIn3 have identical signatures. Their order fixes which
        /// server routine each name reaches.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809768)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn1([In] short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809769)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn2([In] short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809770)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn3([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Returns nothing, so any data the server produces is not visible through this signature.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809771)]
        void ReadCounter([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Takes no arguments and returns a BSTR from the server. It is useful for logging which
        /// implementation was reached.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809772)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ObjVersion();
        /// <summary>
        /// Value carries an explicit default through DefaultParameterValue, while Code has none.
        /// When both are omitted, Code receives the compiler's default for its type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809787)]
        int DTHP([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short NumReg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Returns the Flag type, the same type WordDecode returns, so results from both can be
        /// handled the same way.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809788)]
        Flag HP_ReadIO([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Leaving out Value sends "*". Root, key, Section and nameValue are required ref strings
        /// the server may rewrite.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809798)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string XML([In, MarshalAs(UnmanagedType.BStr)] string Registry, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Root, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Section, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In, Out, Optional, DefaultParameterValue("*"), MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// The float result is single precision. Buffer is an int passed by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809817)]
        float BufferCount([In] int Buffer, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// This is an ordinary C# default rather than an Optional ref. A call of CallFilter()
        /// passes 10.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809819)]
        void CallFilter([In] int Pause = 10);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809830)]
        void ReadDaikinMode([In] short Index, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// The write counterpart, HP_WriteConfiguration, adds a required ref Pwr after Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809841)]
        void HP_ReadConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809842)]
        void HP_WriteConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809843)]
        void HP_ReadChrono([In] short DayWeek, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Hour1 to Hour8 are eight consecutive ref shorts with DayWeek after them. A positional
        /// call must supply all of them in this exact order, because none is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809844)]
        void HP_WriteChrono([In] short Master, [In, Out] ref short Node, [In, Out] ref short Group, [In, Out] ref short Hour1, [In, Out] ref short Hour2, [In, Out] ref short Hour3, [In, Out] ref short Hour4, [In, Out] ref short Hour5, [In, Out] ref short Hour6, [In, Out] ref short Hour7, [In, Out] ref short Hour8, [In, Out] ref short DayWeek, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// IS_Slave is a ref bool marshalled as VARIANT_BOOL. Pwr is required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809845)]
        void ResetOneInputIO([In] short Num_Inp, [In, Out] ref short MasterIO, [In, Out] ref short SlaveIO, [In, Out] ref bool IS_Slave, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Mode is a byte passed by value. Attended is optional, and Pwr defaults through
        /// DefaultParameterValue when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809856)]
        void DMX_SetValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Value, [In, Out] ref short Delay1, [In, Out] ref short Delay2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool Attended, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// DMX_ReadValue and DMX_ReadDefaultValue share an identical signature.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809857)]
        void DMX_ReadValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809858)]
        void DMX_ReadDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Value is a ref byte, so it holds only 0 to 255, while DMX_SetValue takes a ref short
        /// Value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809859)]
        void DMX_WriteDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref byte Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809860)]
        void DMX_Reset([In] short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// WriteValue and ReadValue have identical signatures. Ind is a ref int here, so short Ind
        /// variables from other calls cannot be reused.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809871)]
        void WriteValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809872)]
        void ReadValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809873)]
        Flag WordDecode([In] int WordValue);
        /// <summary>
        /// Master defaults to 5 when omitted. Because Pwr follows Master, sending Pwr positionally
        /// also requires supplying Master.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809884)]
        void Enabled_Phone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, Optional, DefaultParameterValue((short)5)] ref short Master, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// MasterHP is a bool here and in ReadGsmLog, but a short, defaulting to 0, in CheckPhone,
        /// ReadPhone and DeleteAllPhone.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809885)]
        void DeleteGsmLog([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref bool MasterHP);
        /// <summary>
        /// A call such as ReadGsmLog(ind, ref srv) sends the default Pwr, MasterHP as false and
        /// NumLog as 65535.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809886)]
        void ReadGsmLog([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref bool MasterHP, [In, Out, Optional, DefaultParameterValue(65535)] ref int NumLog);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809887)]
        void CheckPhone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue((short)0)] ref short MasterHP);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809888)]
        void ReadPhone([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue((short)0)] ref short MasterHP);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809889)]
        void DeleteAllPhone([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue((short)0)] ref short MasterHP);
        /// <summary>
        /// MyMonth is an optional byte, while MyYear is an optional string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809890)]
        void Log_Show([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [In, Out, Optional] ref byte MyMonth, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string MyYear, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string RootData);
        /// <summary>
        /// Differs from Send_SMS by the extra ref Ind placed between Msg and Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809898)]
        void Send_SMS_HP([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// WordToInteger and IntegertoWord both take and return 32-bit ints. The conversion happens
        /// in the server.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809909)]
        int WordToInteger([In] int Valore);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809910)]
        int IntegertoWord([In] int Value);
        /// <summary>
        /// Compared with Enabled_Phone, TimeFrame is inserted after Activity. A positional call
        /// copied from Enabled_Phone would therefore send VAddress into TimeFrame, and the compiler
        /// would object only on the type mismatch.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809921)]
        void Enabled_PhonePass([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref short TimeFrame, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, Optional, DefaultParameterValue((short)5)] ref short Master, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind is a ref int here, while Set_Band, declared next, uses Address and Svr shorts
        /// instead.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809932)]
        void Read_Band([In] short NBand, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809933)]
        void Set_Band([In] short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out] ref short Address, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809944)]
        void DALI_OnOff_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809945)]
        void DALI_OnOff_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Level and Fade are ref bytes, limited to 0 to 255. DALI_Dimmer_Group uses the same
        /// layout with Group in place of Ballast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809946)]
        void DALI_Dimmer_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809947)]
        void DALI_Dimmer_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// SceneL1 and SceneL2 are System.Array references passed by ref, so the server may hand
        /// back different arrays.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809948)]
        void DALI_Go_To_Scene([In] short Master, [In, Out] ref System.Array SceneL1, [In, Out] ref System.Array SceneL2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809949)]
        void HP_ReadStatusDALI([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Every argument is a ref, so the server may rewrite Master, Node, PacWrite, Cmd and
        /// subCmd as well as return a BSTR. Cmd is an int here but a short in SendFillPacked.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809968)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FillPacket([In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref bool PacWrite, [In, Out] ref int Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd);
        /// <summary>
        /// Value is a ref int. Read_Digital_AV, declared next, drops both Value and Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809979)]
        void Set_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809980)]
        void Read_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809981)]
        void Set_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809982)]
        void Read_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809983)]
        void Set_Scenery_AV([In] short Master, [In, Out] ref short Scenery, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// IR_Command is a System.Array passed by reference, so it may be replaced by the server.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809984)]
        void IR_Command_AV([In] short Master, [In, Out] ref System.Array IR_Command, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809995)]
        void Reset_AV([In] short Master, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Master and Node come back through ref alongside the int result. Srv is the last argument
        /// here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810011)]
        int VirtualCpu_Address([In] short CPU_Address, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Srv);
        /// <summary>
        /// Value is an optional by-value string with an explicit default, while Code is an optional
        /// ref string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810014)]
        bool StandbySvr([In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810025)]
        void Status([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Bit is a ref byte and Value a ref bool. The int result is separate from either
        /// written-back argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810041)]
        int WriteBit([In] int Register, [In, Out] ref byte Bit, [In, Out] ref bool Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// An omitted Pwr here sends "pippo", not the default used by the other methods' Pwr
        /// parameters.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810055)]
        void SendFillPacked([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out] ref short Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In, Out] ref bool SendWrite, [In, Out, Optional, DefaultParameterValue("pippo"), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810066)]
        void SendEnabled([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Attachment has a DefaultParameterValue, while Pwr is Optional with no explicit default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810084)]
        void Service_Email([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Subject, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Attachment, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810095)]
        void Read_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Start and stop times go as four separate ref strings for hour and minute. This differs
        /// from Set_Band, which uses two strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810096)]
        void Set_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
    }
}
