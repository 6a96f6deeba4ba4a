/*
 * Declares a COM automation interface as managed code. Every member runs in an external COM
 * object: the runtime converts each argument to its COM type on the way in and copies each ref
 * argument back when the call returns. Callers get a reference by casting a COM object to this
 * interface, then call members directly, with no managed state in between. Most methods pass Ind,
 * Srv and often Pwr at the end of their parameter lists, and void methods can only hand data back
 * through those ref parameters. The members are named for cards, phone numbers, messages,
 * displays, DMX and DALI lighting, and audio-video zones.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace Drive_Xcomm {
    
    
    /// <summary>
    /// ComImport with this Guid makes the runtime treat the interface as the COM interface with
    /// that identifier. Casting a COM object to it issues QueryInterface for the GUID and throws
    /// InvalidCastException if the object lacks it. With no InterfaceType attribute the interface
    /// is dual, so early-bound calls use vtable slots in declaration order. Inserting, removing or
    /// reordering members shifts every later slot and sends calls to the wrong method. TypeLibType
    /// only records the hidden flag used by type library tools.
    /// </summary>
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [Guid("930F3C83-539B-4AD9-B4C3-12107919C57D")]
    public interface XComm___v55 {
        /// <summary>
        /// The interface's only property. Its getter and setter share one dispatch identifier, just
        /// as COM pairs a property get and put under the same id. In a COM interop signature a bool
        /// travels as VARIANT_BOOL.
        /// </summary>
        [DispId(1745027072)]
        bool DisabledServer {
            // InternalCall marks the accessor as provided by the runtime's COM call path. Every
            // member below carries it next to its DispId, and the pair has to be kept for calls to
            // reach the object.
            [MethodImpl(MethodImplOptions.InternalCall), DispId(1745027072)]
            get;
            // [param: In] targets the setter's implicit value parameter, so the new flag is only
            // sent to the object and nothing is copied back.
            [MethodImpl(MethodImplOptions.InternalCall), DispId(1745027072)]
            [param: In]
            set;
        }

        /// <summary>
        /// Only NCard goes in by value. Activity, VAddress, Svr, Pwr and Delay go by reference, so
        /// whatever the object writes into them replaces the caller's variables on return. Pwr and
        /// Delay are Optional: a C# caller may leave them out, and the compiler then passes a
        /// temporary holding null or 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809350)]
        void Enabled_Card([In] int NCard, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref short Delay);

        /// <summary>
        /// VAddress is an int here but a short in ReadNumTransAux. An address of 40000 therefore
        /// fits this call, yet cannot be expressed for that one, whose range stops at 32767.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809351)]
        void ReadCard([In] int VAddress, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// The bool result comes back as a VARIANT_BOOL, where COM uses -1 for true and 0 for
        /// false. The runtime maps any nonzero value to true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809352)]
        bool ConnectSRV();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809353)]
        bool ConnectWS();

        /// <summary>
        /// PhoneNumber goes by value as a BSTR, while Msg, Srv and Pwr are required ref arguments.
        /// C# lets callers drop the ref keyword on COM interface calls, but the compiler then
        /// passes hidden copies and anything the object writes back is lost.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809359)]
        void Send_SMS([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same parameter shape as Send_SMS, with Address in the first position. Send_Fax below
        /// follows it too, so argument order can be shared across all three.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809360)]
        void Send_E_Mail([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809361)]
        void Send_Fax([In, MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// UnmanagedType.Struct on an object return means the result arrives as a VARIANT. The
        /// runtime converts it to the matching managed type, or to null for an empty VARIANT, so
        /// callers must test or cast the object before use.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809367)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object LocalVoice([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out, Optional] ref short Voice);

        /// <summary>
        /// Same shape as LocalVoice: Msg goes in by value, and Voice is an optional ref short that
        /// becomes 0 when a C# caller omits it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809368)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object VoiceOnTheNet([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out, Optional] ref short Voice);

        /// <summary>
        /// Port is an int by reference, so values such as 65535 fit where a short would overflow.
        /// Msg is also by reference, so the text the caller passed may be replaced. Srv is the only
        /// Optional argument and defaults to 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809375)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object WriteSocket([In, MarshalAs(UnmanagedType.BStr)] string IP, [In, Out] ref int Port, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out, Optional] ref short Srv);

        /// <summary>
        /// Both the argument and the result are BSTRs. A null Pass is sent as a null BSTR rather
        /// than an empty one.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809382)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SendPassword([In, MarshalAs(UnmanagedType.BStr)] string Pass);

        /// <summary>
        /// VAddress here is a short, limited to -32768 through 32767, unlike the int VAddress of
        /// ReadCard and ReadLogCard.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809389)]
        void ReadNumTransAux([In] short VAddress, [In, Out] ref short Srv);

        /// <summary>
        /// Srv is an int in this method and in DeleteAllMemoryAux, not the short used almost
        /// everywhere else. The caller's variable must be declared int, or the call does not
        /// compile.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809390)]
        void ReadLogCard([In] int VAddress, [In, Out] ref int Srv);

        /// <summary>
        /// Pwr is required here, not Optional as in ReadCard, so every caller must supply a string
        /// variable for it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809391)]
        void DeleteAllMemoryAux([In] int VAddress, [In, Out] ref int Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Returns a short directly with no arguments, so nothing is copied back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809399)]
        short MaxSrv();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809400)]
        short MaxPlc();

        /// <summary>
        /// Ind goes in by value, so only Srv can be updated by the call. The int result is returned
        /// directly.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809401)]
        int PlcType([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// ShortDt, Value and Code are Optional. Omitted from C#, ShortDt arrives as false and the
        /// two strings as null, since no DefaultParameterValue is given.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809402)]
        int DT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool ShortDt, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Address is a short by value here, while the string-addressed methods take it as a BSTR.
        /// The result comes back as a BSTR converted to a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809403)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK0([In] short Address, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Address is a BSTR, Ind and Srv are ref shorts. PLC_OUT below has exactly the same
        /// signature, so only the method name decides which one runs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809406)]
        bool PLC_IN([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809407)]
        bool PLC_OUT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// The trailing Value and Code pair recurs as optional ref strings across many methods
        /// below. When omitted from C#, each arrives as null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809410)]
        bool WR([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809411)]
        int SV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809412)]
        int EV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Unlike WK0 it has no Srv parameter, so Value is the second positional argument. A call
        /// moved from WK0 to WK1 must drop Srv, or its arguments shift into the wrong slots.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809413)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK1([In] short Address, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809414)]
        bool MX([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809415)]
        bool MY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809416)]
        bool IH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809417)]
        bool OH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809420)]
        bool WL([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Same parameter list and int result as DT, including the optional ShortDt flag in fourth
        /// place.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809421)]
        int LDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool ShortDt, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// The next method has the same parameters without Srv, so positional calls ported between
        /// the two need their arguments realigned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809422)]
        bool K0([In] short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809423)]
        bool K1([In] short Ind, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Point goes by value and the result is a BSTR. Value and Code are Optional and arrive as
        /// null when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809439)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DataPoint([In, MarshalAs(UnmanagedType.BStr)] string Point, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809455)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string Send_Log([In, MarshalAs(UnmanagedType.BStr)] string Msg);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809463)]
        short MaxEny();

        /// <summary>
        /// Ind is passed by value here, but by reference in AuxEnergy just below.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809472)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EnergyData([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Value comes first and Ind is a ref parameter, so the object may overwrite the caller's
        /// Ind variable. Code is Optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809473)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string AuxEnergy([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Takes and returns short. VirtualAddress further down takes a short CPU_Address and
        /// returns an int, so its results can exceed the short range this method uses.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809474)]
        short CPU_Address([In] short Address, [In, Out] ref short Srv);

        /// <summary>
        /// level, Data and Ora are required ref strings, and XData1 and XData2 are Optional. The
        /// short result is returned directly, while the strings may also be rewritten.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809482)]
        short Local_card([In, MarshalAs(UnmanagedType.BStr)] string Num_card, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Ora, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string XData1, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string XData2);

        /// <summary>
        /// Inizio and Fine are required ref strings, Address and Svr are ref shorts, and Pwr is
        /// Optional. Set_Band further down has the same types in the same order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809483)]
        void Set_Fasce([In] short Num_Fascia, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Fine, [In, Out] ref short Address, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Code is an int by value. Data is Optional and arrives as null when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809491)]
        void Busy([In] int Code, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Data);

        /// <summary>
        /// NameFile goes by value here but by reference in VideoCapture, where the object may
        /// replace the caller's file name.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809492)]
        void FrameCapture([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [In, Out, Optional] ref short Srv);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809493)]
        void VideoCapture([In] short TimeRecorder, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In, Out, Optional] ref short Srv);

        /// <summary>
        /// Value is a short by value, so limits outside -32768 through 32767 cannot be expressed.
        /// SetLowerLimit has the same shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809494)]
        void SetUpperLimit([In] short Value, [In, Out, Optional] ref short Srv);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809495)]
        void SetLowerLimit([In] short Value, [In, Out, Optional] ref short Srv);

        /// <summary>
        /// Destination is an int by value. NameFile is required and passed by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809496)]
        void MyVideo([In] int Destination, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In, Out, Optional] ref short Srv);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809502)]
        int VirtualAddress([In] short CPU_Address, [In, Out] ref short Srv);

        /// <summary>
        /// The float result is a COM single, which keeps about seven significant digits.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809507)]
        float TaskTime([In] int Process, [In, Out] ref short Srv);

        /// <summary>
        /// Command goes in and a BSTR comes out. SysCnfAux and SysCnfPlc further down add an
        /// optional ref Value after Command.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809508)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnf([In, MarshalAs(UnmanagedType.BStr)] string Command);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809521)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MSV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Same leading parameters as MSV, plus optional Value and Code ref strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809522)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MEV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Pwr is required here, so callers must always pass a string variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809530)]
        void ResetInput([In] short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// ValueLed goes by value, but ValueBuzzer is by reference, so the object can change the
        /// caller's buzzer variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809538)]
        void SetLedPRX([In] short ValueLed, [In, Out] ref short ValueBuzzer, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809546)]
        void ResetOneInput([In] short Num_Inp, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// WriteDSPBackLight has the same shape. Value is a BSTR by value, while TimeOFF, Ind and
        /// Srv are ref shorts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809554)]
        void WriteDSPBuzzer([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809555)]
        void WriteDSPBackLight([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ten parameters, of which the nine after Msg go by reference. The six shorts from
        /// Num_Line to LedTime must keep this exact order, because COM binds arguments by position.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809556)]
        void DSPWriteMsg([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out] ref short Num_Line, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Drops Num_Line and takes three message strings, with MsgL1 by value and MsgL2 and MsgL3
        /// by reference, giving eleven parameters. The LineMode to Pwr tail matches DSPWriteMsg.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809557)]
        void DSPWrite3Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Adds MsgL4 by reference to the three-line form, giving twelve parameters with the same
        /// LineMode to Pwr tail.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809558)]
        void DSPWrite4Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809559)]
        void ReadDisplay([In] short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809567)]
        void ResetButtonDSP([In] short Button, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Value is Optional and arrives as null when omitted. SysCnfPlc below has the identical
        /// signature.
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
        /// WordOut is the first parameter and is passed by reference, so the object may replace the
        /// caller's string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809594)]
        void SetAllOutput([In, Out, MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809595)]
        void SubCode([In] int Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Value is a short by value. Pwr is Optional here, though it is required in ResetInput.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809596)]
        void ReadLogCassaforte([In] short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Nine parameters. Only CodeImp goes by value; CardNum is a ref int, level and Timeframes
        /// are ref shorts, and FlagControl, DateScad and HourScad are ref strings. Data1 and Data2
        /// are Optional ints that arrive as 0, and the result is a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809618)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WriteCard([In] int CodeImp, [In, Out] ref int CardNum, [In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In, Out] ref short Timeframes, [In, Out, Optional] ref int Data1, [In, Out, Optional] ref int Data2);

        /// <summary>
        /// Pwr is Optional but sits before CodeB and LivB. To pass CodeB positionally, a caller
        /// must also give Pwr, or use named arguments instead.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809627)]
        void WriteValidCode([In] int CodeA, [In, Out] ref short LivA, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref int CodeB, [In, Out, Optional] ref short LivB);

        /// <summary>
        /// value1 and value2 are required, while Code and value3 through Value8 are Optional and
        /// arrive as null. The names mix lowercase and capitalized spellings, and C# named
        /// arguments must match each one exactly.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809638)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string value3, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value4, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value5, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value6, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value7, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value8);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809647)]
        void SetOutPrx([In] int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809662)]
        bool WY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// The result is a byte, so it always lies between 0 and 255.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809671)]
        byte ByteDecode([In, MarshalAs(UnmanagedType.BStr)] string CodeByte);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809680)]
        void CommandScene([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809681)]
        void ReadDimmer([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Register goes by value, while Value, Ind and Srv are ref shorts, so all three may be
        /// changed by the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809682)]
        void WriteDimmer([In] short Register, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes no arguments and returns nothing, so the call gives no result to check.
        /// StartWorkstation below has the same shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809691)]
        void StartServer();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809692)]
        void StartWorkstation();

        /// <summary>
        /// ISActive is a ref bool carried as VARIANT_BOOL, and the int result is returned directly.
        /// The member name is spelled SerchApp, and late-bound callers must use that spelling.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809693)]
        int SerchApp([In, MarshalAs(UnmanagedType.BStr)] string myName, [In, Out] ref bool ISActive);

        /// <summary>
        /// lForm is marshaled as an IDispatch pointer. Because it is ref, the reference held by the
        /// caller may be replaced when the call returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809719)]
        void LockMouse([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lForm);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809720)]
        void UnlockMouse();

        /// <summary>
        /// Flag is a short by value. Value is Optional and null when omitted, and the bool result
        /// arrives as VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809737)]
        bool Ext_Process_Flag([In] short Flag, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809746)]
        void WriteEnabledCnfDSP([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Code is a BSTR by value here, while most methods use Code as an optional ref string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809747)]
        void WriteDSPSetting([In, MarshalAs(UnmanagedType.BStr)] string Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Id is a ref short, and Value is Optional and arrives as null when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809756)]
        void MultimediaPlayer([In, MarshalAs(UnmanagedType.BStr)] string Cmd, [In, Out] ref short Id, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// All four strings after key are required ref arguments, and the result is a separate
        /// BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809758)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IntSyswin([In] short key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// CounterIn2 and CounterIn3 share this signature, with Ind by value and Srv by ref.
        /// ReadCounter has the same arguments but returns nothing.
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

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809771)]
        void ReadCounter([In] short Ind, [In, Out] ref short Srv);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809772)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ObjVersion();

        /// <summary>
        /// Value is the one ref Value whose omitted form is an empty string rather than null,
        /// because of its DefaultParameterValue. Code stays null when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809787)]
        int DTHP([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short NumReg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Returns the type Flag directly. WordDecode further down also returns Flag, from an int
        /// argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809788)]
        Flag HP_ReadIO([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Root, key, Section and nameValue are required ref strings. Value defaults to an asterisk
        /// string when omitted, not to null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809798)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string XML([In, MarshalAs(UnmanagedType.BStr)] string Registry, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Root, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Section, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In, Out, Optional, DefaultParameterValue("*"), MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Buffer is an int by value, and the result is a single-precision float.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809817)]
        float BufferCount([In] int Buffer, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Pause carries a C# default, so a plain CallFilter() call passes 10.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809819)]
        void CallFilter([In] int Pause = 10);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809830)]
        void ReadDaikinMode([In] short Index, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Value is a required ref string here. HP_WriteConfiguration below adds a required Pwr
        /// after Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809841)]
        void HP_ReadConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809842)]
        void HP_WriteConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// DayWeek goes by value, while Master, Node, Ind and Srv are ref shorts that the object
        /// may overwrite.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809843)]
        void HP_ReadChrono([In] short DayWeek, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Fifteen parameters. Eight ref shorts, Hour1 through Hour8, sit between Group and
        /// DayWeek, so one misplaced positional argument shifts every later value. Pwr is required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809844)]
        void HP_WriteChrono([In] short Master, [In, Out] ref short Node, [In, Out] ref short Group, [In, Out] ref short Hour1, [In, Out] ref short Hour2, [In, Out] ref short Hour3, [In, Out] ref short Hour4, [In, Out] ref short Hour5, [In, Out] ref short Hour6, [In, Out] ref short Hour7, [In, Out] ref short Hour8, [In, Out] ref short DayWeek, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// IS_Slave is a ref bool carried as VARIANT_BOOL. MasterIO and SlaveIO are ref shorts, and
        /// Pwr is required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809845)]
        void ResetOneInputIO([In] short Num_Inp, [In, Out] ref short MasterIO, [In, Out] ref short SlaveIO, [In, Out] ref bool IS_Slave, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Mode is a byte, so only 0 through 255 can be passed. Attended is Optional and arrives as
        /// false. Pwr defaults to an empty string, not null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809856)]
        void DMX_SetValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Value, [In, Out] ref short Delay1, [In, Out] ref short Delay2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool Attended, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809857)]
        void DMX_ReadValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809858)]
        void DMX_ReadDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Value is a ref byte here, unlike the short Value of DMX_SetValue, so defaults above 255
        /// cannot be written through this method.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809859)]
        void DMX_WriteDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref byte Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809860)]
        void DMX_Reset([In] short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind is an int here, unlike the short Ind of most methods. ReadValue below has the
        /// identical signature.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809871)]
        void WriteValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809872)]
        void ReadValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809873)]
        Flag WordDecode([In] int WordValue);

        /// <summary>
        /// When omitted, Master defaults to 5. Pwr follows it with no default and arrives as null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809884)]
        void Enabled_Phone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, Optional, DefaultParameterValue((short)5)] ref short Master, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// MasterHP is an optional bool here and in ReadGsmLog, defaulting to false. CheckPhone,
        /// ReadPhone and DeleteAllPhone declare MasterHP as a short with default 0, so callers
        /// cannot share one variable across them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809885)]
        void DeleteGsmLog([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref bool MasterHP);

        /// <summary>
        /// NumLog defaults to 65535 when omitted, a value that needs an int because a short would
        /// overflow.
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
        /// MyMonth is an optional byte that arrives as 0. MyYear and RootData are optional strings
        /// that arrive as null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809890)]
        void Log_Show([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [In, Out, Optional] ref byte MyMonth, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string MyYear, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string RootData);

        /// <summary>
        /// Same as Send_SMS with Ind inserted before Srv, so calls ported from Send_SMS need an
        /// extra argument in fourth place.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809898)]
        void Send_SMS_HP([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Both this method and IntegertoWord take an int by value and return an int, with no ref
        /// outputs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809909)]
        int WordToInteger([In] int Valore);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809910)]
        int IntegertoWord([In] int Value);

        /// <summary>
        /// Like Enabled_Phone, but with TimeFrame inserted after Activity. Every later positional
        /// argument moves one slot, and Master still defaults to 5.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809921)]
        void Enabled_PhonePass([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref short TimeFrame, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, Optional, DefaultParameterValue((short)5)] ref short Master, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind is a ref int here, while Srv stays a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809932)]
        void Read_Band([In] short NBand, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809933)]
        void Set_Band([In] short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out] ref short Address, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// DALI_OnOff_Group has the same shape with Group in place of Ballast. Master goes by value
        /// and the rest by reference, and Pwr defaults to an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809944)]
        void DALI_OnOff_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809945)]
        void DALI_OnOff_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// level and Fade are ref bytes, so each is limited to 0 through 255.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809946)]
        void DALI_Dimmer_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809947)]
        void DALI_Dimmer_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// SceneL1 and SceneL2 are System.Array values passed by reference, so the object may
        /// replace the arrays the caller holds.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809948)]
        void DALI_Go_To_Scene([In] short Master, [In, Out] ref System.Array SceneL1, [In, Out] ref System.Array SceneL2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809949)]
        void HP_ReadStatusDALI([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// All five parameters are by reference, including Master, and the packet comes back as the
        /// BSTR result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809968)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FillPacket([In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref bool PacWrite, [In, Out] ref int Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd);

        /// <summary>
        /// Value is a ref int, while Zone, Ind and Srv are ref shorts. Pwr defaults to an empty
        /// string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809979)]
        void Set_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809980)]
        void Read_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Command is inserted before Value compared with Set_Digital_AV, so the two calls are not
        /// argument-compatible.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809981)]
        void Set_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809982)]
        void Read_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref short Ind, [In, Out] ref short Srv);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809983)]
        void Set_Scenery_AV([In] short Master, [In, Out] ref short Scenery, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// IR_Command is a System.Array passed by reference, so the caller's array may be replaced.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809984)]
        void IR_Command_AV([In] short Master, [In, Out] ref System.Array IR_Command, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809995)]
        void Reset_AV([In] short Master, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// CPU_Address goes by value. Master, Node and Srv may be updated, and the int result is
        /// returned directly.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810011)]
        int VirtualCpu_Address([In] short CPU_Address, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Srv);

        /// <summary>
        /// Value is the only optional by-value string in the interface, defaulting to empty. Code
        /// is an optional ref string that arrives as null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810014)]
        bool StandbySvr([In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810025)]
        void Status([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Bit is a ref byte and Value a ref bool carried as VARIANT_BOOL. Register goes in by
        /// value as an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810041)]
        int WriteBit([In] int Register, [In, Out] ref byte Bit, [In, Out] ref bool Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Cmd is a short here but an int in FillPacket, so a command above 32767 cannot be passed.
        /// Pwr has a non-empty default of its own, unlike the empty defaults elsewhere.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810055)]
        void SendFillPacked([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out] ref short Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In, Out] ref bool SendWrite, [In, Out, Optional, DefaultParameterValue("pippo"), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810066)]
        void SendEnabled([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Attachment defaults to an empty string when omitted, while Pwr has no default and
        /// arrives as null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810084)]
        void Service_Email([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Subject, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Attachment, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810095)]
        void Read_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// StartHour, StartMinute, StopHour and StopMinute are four required ref strings, in that
        /// order, after NBand. Pwr defaults to an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810096)]
        void Set_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
    }
    
    #pragma warning disable 1591
}
#pragma warning restore 1591
