/*
 * Declares how managed code sees one COM interface, so that calls from C# reach an external
 * component through the COM runtime rather than through managed code. A COM object's runtime
 * wrapper is cast to this interface, and the runtime asks the object for the interface identified
 * by the Guid. Every member has no managed body: the runtime builds each call from the signature.
 * Strings cross as BSTRs, VARIANT_BOOL stands in for bool, and by-reference arguments can be
 * rewritten by the component before they return. Nothing is stored on the managed side, so any
 * state or call order lives in the component.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace Drive_Xcomm
{
    /// <summary>
    /// ComImport together with Guid makes a cast of a COM wrapper to this type query the object for
    /// exactly this interface identifier; an object that does not expose it makes the cast throw
    /// InvalidCastException. No InterfaceType attribute is given, so the interface is treated as
    /// dual. Early-bound calls therefore use vtable slots in declaration order, and late-bound
    /// calls use the DispId values. TypeLibType only records type-library flags and does not change
    /// how calls are dispatched.
    /// </summary>
    [ComImport]
    [Guid("15419825-16F6-4041-87D2-1C9D9FFE7F3F")]
    [TypeLibType(16)]
    public interface XComm___v31
    {
        /// <summary>
        /// The getter and setter share one DispId, as IDispatch property get and put do. Under the
        /// dual default they also take two consecutive vtable slots, get first, because the
        /// accessors are declared in that order.
        /// </summary>
        [DispId(1745027072)]
        bool DisabledServer { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745027072)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1745027072)] [param: In] set; }

        /// <summary>
        /// NCard is passed by value. The other arguments are passed by pointer, so after the call
        /// the caller's variables hold whatever the component wrote into them. Because the
        /// interface is a COM import, C# lets callers leave out the ref keyword. The compiler then
        /// passes a temporary, and any written-back value is lost.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809350)]
        void Enabled_Card([In] int NCard, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref short Delay);

        /// <summary>
        /// VAddress is an int here but a short in ReadNumTransAux. Each caller has to pass a
        /// variable of the exact declared type, because C# ref arguments allow no implicit
        /// widening.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809351)]
        void ReadCard([In] int VAddress, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Returns a VARIANT_BOOL converted to bool. The COM server's HRESULT is not visible in
        /// this signature: a failing HRESULT is turned into a managed exception by the interop
        /// layer rather than returned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809352)]
        bool ConnectSRV();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809353)]
        bool ConnectWS();

        /// <summary>
        /// PhoneNumber is copied in only. Msg, Srv and Pwr are in/out BSTR and short pointers, so
        /// the component may replace the caller's strings. When it does, the marshaler frees the
        /// old BSTR and hands back a new managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809359)]
        void Send_SMS([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Its signature has the same shape as Send_SMS and Send_Fax: one input string followed by
        /// three in/out values. Callers can therefore share argument-building code across the
        /// three, provided they keep the declared parameter types.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809360)]
        void Send_E_Mail([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809361)]
        void Send_Fax([In, MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// The object result is marshaled from a COM VARIANT. Its runtime type depends on what the
        /// component puts in the variant, so callers must check the type before casting. Voice is
        /// an optional ref short, and when it is omitted C# passes default(short).
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809367)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object LocalVoice([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out, Optional] ref short Voice);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809368)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object VoiceOnTheNet([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out, Optional] ref short Voice);
        /// <summary>
        /// Port is an in/out int and Srv is optional. The result comes back as a VARIANT boxed into
        /// object, so an integer, a string or an empty variant (null) are all possible, depending
        /// on the component.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809375)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object WriteSocket([In, MarshalAs(UnmanagedType.BStr)] string IP, [In, Out] ref int Port, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out, Optional] ref short Srv);

        /// <summary>
        /// Pass goes in as a BSTR and a new BSTR comes back as the return value. The runtime
        /// converts it to a managed string and frees the native copy.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809382)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SendPassword([In, MarshalAs(UnmanagedType.BStr)] string Pass);

        /// <summary>
        /// VAddress is declared as a short here, unlike the int used by ReadCard and ReadLogCard. A
        /// value above 32767 therefore cannot be passed to this member without an explicit
        /// narrowing cast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809389)]
        void ReadNumTransAux([In] short VAddress, [In, Out] ref short Srv);
        /// <summary>
        /// Srv is a ref int in this member and in DeleteAllMemoryAux, while most members use ref
        /// short. A caller that reuses a short variable for these two gets a compile error rather
        /// than a silent conversion.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809390)]
        void ReadLogCard([In] int VAddress, [In, Out] ref int Srv);
        /// <summary>
        /// Pwr is required here, with no Optional attribute. Every call has to supply a string
        /// variable for it, or a value when the ref keyword is omitted under COM interop.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809391)]
        void DeleteAllMemoryAux([In] int VAddress, [In, Out] ref int Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes no arguments and returns a 16-bit count directly. MaxPlc and MaxEny follow the
        /// same pattern.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809399)]
        short MaxSrv();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809400)]
        short MaxPlc();
        /// <summary>
        /// Ind goes in by value and Srv by pointer. The int result is the function's return value,
        /// separate from anything written back into Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809401)]
        int PlcType([In] short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809402)]
        int DT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool ShortDt, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// The name is not one or two letters, so its signature can be described: Address is a
        /// short passed by value, Srv is in/out, and Value and Code are optional in/out strings.
        /// The result is a BSTR converted to a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809403)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK0([In] short Address, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// PLC_IN and PLC_OUT share one signature: an address string, then in/out Ind and Srv,
        /// returning a VARIANT_BOOL read as bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809406)]
        bool PLC_IN([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809407)]
        bool PLC_OUT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809410)]
        bool WR([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809411)]
        int SV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809412)]
        int EV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Unlike WK0 this member has no Srv parameter. Apart from Address, the only arguments are
        /// the two optional in/out strings.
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
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809421)]
        int LDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool ShortDt, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809422)]
        bool K0([In] short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809423)]
        bool K1([In] short Ind, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Point is input only, and Value and Code are optional and may be rewritten. When either
        /// is omitted, C# supplies null for the string, which is marshaled as a null BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809439)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DataPoint([In, MarshalAs(UnmanagedType.BStr)] string Point, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Takes one BSTR and returns one. No by-reference arguments are involved, so nothing the
        /// caller passes in can change.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809455)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string Send_Log([In, MarshalAs(UnmanagedType.BStr)] string Msg);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809463)]
        short MaxEny();
        /// <summary>
        /// Returns the data as a BSTR string rather than a number, so callers that need numbers
        /// must parse the result themselves.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809472)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EnergyData([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Value is an input string and Ind and Srv are in/out. Code is optional, and the BSTR
        /// result is converted to a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809473)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string AuxEnergy([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// CPU_Address returns a short, while VirtualAddress and VirtualCpu_Address return int. A
        /// caller that chains the results has to convert between widths explicitly.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809474)]
        short CPU_Address([In] short Address, [In, Out] ref short Srv);

        /// <summary>
        /// Num_card is input only. level, Data and Ora are required in/out strings, while XData1
        /// and XData2 are optional. The short result is returned separately from those written-back
        /// strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809482)]
        short Local_card([In, MarshalAs(UnmanagedType.BStr)] string Num_card, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Ora, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string XData1, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string XData2);
        /// <summary>
        /// Num_Fascia goes in by value. Inizio, Fine, Address and Svr are all in/out, and Pwr is
        /// optional. Set_Band below has the same shape with different parameter names.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809483)]
        void Set_Fasce([In] short Num_Fascia, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Fine, [In, Out] ref short Address, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Code is a 32-bit input. Data is an optional in/out string, so when it is omitted C#
        /// passes null and any text the component writes back is lost.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809491)]
        void Busy([In] int Code, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Data);
        /// <summary>
        /// FrameCapture, VideoCapture and MyVideo each take a file name as a BSTR and an optional
        /// Srv. In VideoCapture and MyVideo the name is in/out and may be replaced by the
        /// component.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809492)]
        void FrameCapture([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [In, Out, Optional] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809493)]
        void VideoCapture([In] short TimeRecorder, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// SetUpperLimit and SetLowerLimit take the limit as a short by value, so the range is
        /// -32768 to 32767 on the managed side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809494)]
        void SetUpperLimit([In] short Value, [In, Out, Optional] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809495)]
        void SetLowerLimit([In] short Value, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// Destination is a 32-bit int passed by value, while TimeRecorder in VideoCapture is a
        /// short. The two members do not share a numeric type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809496)]
        void MyVideo([In] int Destination, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In, Out, Optional] ref short Srv);
        /// <summary>
        /// Returns a 32-bit int derived by the component from the short CPU_Address. Srv is in/out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809502)]
        int VirtualAddress([In] short CPU_Address, [In, Out] ref short Srv);
        /// <summary>
        /// The float return is a 4-byte single-precision value marshaled directly, with no VARIANT
        /// wrapping.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809507)]
        float TaskTime([In] int Process, [In, Out] ref short Srv);
        /// <summary>
        /// SysCnf takes a single command string. SysCnfAux and SysCnfPlc add an optional in/out
        /// Value string to the same pattern.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809508)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnf([In, MarshalAs(UnmanagedType.BStr)] string Command);
        /// <summary>
        /// Address goes in by value and Ind and Srv by pointer. The BSTR result is converted to a
        /// managed string. MEV adds optional Value and Code strings to this shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809521)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MSV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809522)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MEV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Pwr is required here. ResetOneInput adds Num_Inp and makes Ind in/out, while ResetInput
        /// takes Ind by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809530)]
        void ResetInput([In] short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// ValueLed goes in by value. ValueBuzzer, Ind, Srv and Pwr are all in/out, so the caller
        /// must supply a separate short variable for each of them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809538)]
        void SetLedPRX([In] short ValueLed, [In, Out] ref short ValueBuzzer, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809546)]
        void ResetOneInput([In] short Num_Inp, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// WriteDSPBuzzer and WriteDSPBackLight share one signature: a Value string, an in/out
        /// TimeOFF short, then Ind, Srv and an optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809554)]
        void WriteDSPBuzzer([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809555)]
        void WriteDSPBackLight([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Msg is input only. Num_Line, the line, buzzer and LED mode and time values, Ind and Srv
        /// are all in/out shorts, and Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809556)]
        void DSPWriteMsg([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out] ref short Num_Line, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// DSPWrite3Msg and DSPWrite4Msg take the first line by value and the later lines as in/out
        /// strings. The mode and time parameters follow in the same order as in DSPWriteMsg.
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
        /// The optional Value lets callers give just the command. With Value omitted, C# passes
        /// null, which reaches the component as a null BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809584)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfAux([In, MarshalAs(UnmanagedType.BStr)] string Command, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809585)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfPlc([In, MarshalAs(UnmanagedType.BStr)] string Command, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// The single string is input only and nothing is returned, so the effect of the call can
        /// only be seen through other members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809586)]
        void ProcessName([In, MarshalAs(UnmanagedType.BStr)] string Name);

        /// <summary>
        /// WordOut is passed as an in/out BSTR, even though its name suggests a word value. The
        /// string may be replaced on return.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809594)]
        void SetAllOutput([In, Out, MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Code is an int input. Ind and Srv are in/out, and both Value and Pwr are optional
        /// strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809595)]
        void SubCode([In] int Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809596)]
        void ReadLogCassaforte([In] short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// CodeImp is an int input. CardNum, level, FlagControl, DateScad, HourScad and Timeframes
        /// are required in/out values, and Data1 and Data2 are optional ints defaulting to 0 when
        /// omitted. A BSTR result is returned as well.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809618)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WriteCard([In] int CodeImp, [In, Out] ref int CardNum, [In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In, Out] ref short Timeframes, [In, Out, Optional] ref int Data1, [In, Out, Optional] ref int Data2);
        /// <summary>
        /// CodeA goes in by value. LivA, Ind and Srv are in/out, and Pwr, CodeB and LivB are
        /// optional, so the B pair defaults to zero when left out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809627)]
        void WriteValidCode([In] int CodeA, [In, Out] ref short LivA, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref int CodeB, [In, Out, Optional] ref short LivB);

        /// <summary>
        /// Address is input. value1, value2, Ind and Srv are required, while Code and value3 to
        /// Value8 are optional in/out strings. A caller supplying Value8 must pass each optional
        /// before it or name the argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809638)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string value3, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value4, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value5, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value6, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value7, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value8);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809647)]
        void SetOutPrx([In] int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809662)]
        bool WY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Takes a BSTR and returns a single unsigned byte, so the result is always in the range 0
        /// to 255.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809671)]
        byte ByteDecode([In, MarshalAs(UnmanagedType.BStr)] string CodeByte);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809680)]
        void CommandScene([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809681)]
        void ReadDimmer([In] short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809682)]
        void WriteDimmer([In] short Register, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// StartServer and StartWorkstation take no arguments and return nothing. A failing HRESULT
        /// from the component surfaces as a managed exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809691)]
        void StartServer();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809692)]
        void StartWorkstation();
        /// <summary>
        /// ISActive is a ref bool marshaled as VARIANT_BOOL, so the component can set it while the
        /// int result is returned separately.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809693)]
        int SerchApp([In, MarshalAs(UnmanagedType.BStr)] string myName, [In, Out] ref bool ISActive);

        /// <summary>
        /// lForm is marshaled as an IDispatch pointer. The object passed must implement IDispatch,
        /// or the marshaler raises an error before the call reaches the component.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809719)]
        void LockMouse([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lForm);
        /// <summary>
        /// Takes no arguments, so it pairs with LockMouse only through state inside the component.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809720)]
        void UnlockMouse();

        /// <summary>
        /// Flag here is a short parameter name, unrelated to the Flag return type used by HP_ReadIO
        /// and WordDecode.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809737)]
        bool Ext_Process_Flag([In] short Flag, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809746)]
        void WriteEnabledCnfDSP([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809747)]
        void WriteDSPSetting([In, MarshalAs(UnmanagedType.BStr)] string Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Cmd is input only. Id and Srv are in/out, and Value is an optional string that the
        /// component may fill in.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809756)]
        void MultimediaPlayer([In, MarshalAs(UnmanagedType.BStr)] string Cmd, [In, Out] ref short Id, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// key goes in by value. name1, name2, nameValue and Value are all required in/out strings,
        /// and the BSTR result is returned separately.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809758)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IntSyswin([In] short key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// CounterIn1 to CounterIn3 share one signature and return their reading as a string, not a
        /// number.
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
        /// <summary>
        /// Takes no arguments and returns a BSTR converted to a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809772)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ObjVersion();

        /// <summary>
        /// Value defaults to an empty string through DefaultParameterValue. The C# compiler writes
        /// that default into each call site, so a change here only takes effect in callers once
        /// they are recompiled.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809787)]
        int DTHP([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short NumReg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Returns the Flag type directly rather than a VARIANT or BSTR. How it is marshaled
        /// depends on how Flag itself is declared.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809788)]
        Flag HP_ReadIO([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Value defaults to "*" when omitted. Because C# bakes the default into the caller, a call
        /// such as XML(reg, ref r, ref k, ref s, ref n) sends "*" as Value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809798)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string XML([In, MarshalAs(UnmanagedType.BStr)] string Registry, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Root, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Section, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In, Out, Optional, DefaultParameterValue("*"), MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// Buffer is an int input and the count comes back as a single-precision float.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809817)]
        float BufferCount([In] int Buffer, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Pause is an ordinary C# optional parameter. A call written CallFilter() is compiled as
        /// CallFilter(10).
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809819)]
        void CallFilter([In] int Pause = 10);

        /// <summary>
        /// Index goes in by value. Ind, Srv and the optional Pwr are in/out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809830)]
        void ReadDaikinMode([In] short Index, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// HP_ReadConfiguration and HP_WriteConfiguration both take an int Command and an in/out
        /// Value string. Only the write form requires Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809841)]
        void HP_ReadConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809842)]
        void HP_WriteConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// DayWeek goes in by value, and Master, Node, Ind and Srv are in/out shorts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809843)]
        void HP_ReadChrono([In] short DayWeek, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Takes fifteen parameters: Master by value, then Node, Group, Hour1 to Hour8, DayWeek,
        /// Ind and Srv as in/out shorts, and a required Pwr. Arguments must be given in this exact
        /// order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809844)]
        void HP_WriteChrono([In] short Master, [In, Out] ref short Node, [In, Out] ref short Group, [In, Out] ref short Hour1, [In, Out] ref short Hour2, [In, Out] ref short Hour3, [In, Out] ref short Hour4, [In, Out] ref short Hour5, [In, Out] ref short Hour6, [In, Out] ref short Hour7, [In, Out] ref short Hour8, [In, Out] ref short DayWeek, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// IS_Slave is a ref bool marshaled as VARIANT_BOOL. MasterIO and SlaveIO are in/out shorts
        /// alongside it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809845)]
        void ResetOneInputIO([In] short Num_Inp, [In, Out] ref short MasterIO, [In, Out] ref short SlaveIO, [In, Out] ref bool IS_Slave, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Mode is a byte passed by value. Channel, Value, Delay1, Delay2, Ind and Srv are in/out
        /// shorts. Attended defaults to false and Pwr to an empty string when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809856)]
        void DMX_SetValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Value, [In, Out] ref short Delay1, [In, Out] ref short Delay2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool Attended, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809857)]
        void DMX_ReadValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809858)]
        void DMX_ReadDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Value is a ref byte here, so a caller holding a short or int must copy it into a byte
        /// variable first. A value above 255 cannot be represented.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809859)]
        void DMX_WriteDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref byte Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809860)]
        void DMX_Reset([In] short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// WriteValue and ReadValue share one signature. Ind is a ref int rather than a short, and
        /// Pwr defaults to an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809871)]
        void WriteValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809872)]
        void ReadValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes an int and returns the same Flag type as HP_ReadIO.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809873)]
        Flag WordDecode([In] int WordValue);
        /// <summary>
        /// Master defaults to 5 as a short when omitted, and the default is compiled into each
        /// caller. Pwr is optional with no default value, so C# passes null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809884)]
        void Enabled_Phone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, Optional, DefaultParameterValue((short)5)] ref short Master, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809885)]
        void DeleteGsmLog([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref bool MasterHP);
        /// <summary>
        /// MasterHP defaults to false and NumLog to 65535. That value fits the int parameter but
        /// would not fit a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809886)]
        void ReadGsmLog([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref bool MasterHP, [In, Out, Optional, DefaultParameterValue(65535)] ref int NumLog);
        /// <summary>
        /// CheckPhone, ReadPhone and DeleteAllPhone give MasterHP as a short defaulting to 0.
        /// DeleteGsmLog and ReadGsmLog declare MasterHP as a bool, so the two groups need different
        /// argument types.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809887)]
        void CheckPhone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue((short)0)] ref short MasterHP);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809888)]
        void ReadPhone([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue((short)0)] ref short MasterHP);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809889)]
        void DeleteAllPhone([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue((short)0)] ref short MasterHP);
        /// <summary>
        /// All three trailing parameters are optional. MyMonth is a byte defaulting to 0, while
        /// MyYear and RootData are strings defaulting to null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809890)]
        void Log_Show([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [In, Out, Optional] ref byte MyMonth, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string MyYear, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string RootData);
        /// <summary>
        /// Unlike Send_SMS, this member adds an in/out Ind and makes Pwr required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809898)]
        void Send_SMS_HP([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// WordToInteger and IntegertoWord both take and return a 32-bit int. The conversion itself
        /// is done entirely by the component.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809909)]
        int WordToInteger([In] int Valore);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809910)]
        int IntegertoWord([In] int Value);
        /// <summary>
        /// Adds an in/out TimeFrame to the Enabled_Phone signature. Master still defaults to 5 and
        /// Pwr to null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809921)]
        void Enabled_PhonePass([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref short TimeFrame, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, Optional, DefaultParameterValue((short)5)] ref short Master, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// NBand goes in by value and Ind is a ref int. Pwr defaults to an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809932)]
        void Read_Band([In] short NBand, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// StartHour and StopHour travel as strings, not numbers, so any formatting is the caller's
        /// concern.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809933)]
        void Set_Band([In] short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out] ref short Address, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// DALI_OnOff_Ballast and DALI_OnOff_Group differ only in the third parameter, Ballast or
        /// Group. Value, Ind and Srv are in/out shorts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809944)]
        void DALI_OnOff_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809945)]
        void DALI_OnOff_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// level and Fade are ref bytes in both dimmer members, which limits them to 0 to 255.
        /// Callers must pass byte variables.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809946)]
        void DALI_Dimmer_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809947)]
        void DALI_Dimmer_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// SceneL1 and SceneL2 are passed as System.Array by reference, so the component may
        /// replace the arrays it receives.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809948)]
        void DALI_Go_To_Scene([In] short Master, [In, Out] ref Array SceneL1, [In, Out] ref Array SceneL2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809949)]
        void HP_ReadStatusDALI([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Each of the five parameters is in/out, including Master. This is the only member here
        /// whose Master is passed by reference rather than by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809968)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FillPacket([In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref bool PacWrite, [In, Out] ref int Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd);

        /// <summary>
        /// Value is an int in Set_Digital_AV and Set_Analog_AV, and Zone is an in/out short. The
        /// Read_ forms drop Value and Pwr.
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
        /// IR_Command is a System.Array passed by reference. Pwr defaults to an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809984)]
        void IR_Command_AV([In] short Master, [In, Out] ref Array IR_Command, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809995)]
        void Reset_AV([In] short Master, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// CPU_Address goes in by value. Master, Node and Srv are in/out, and the int result is
        /// returned separately.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810011)]
        int VirtualCpu_Address([In] short CPU_Address, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Srv);
        /// <summary>
        /// Both parameters are optional. Value defaults to an empty string and is input only, while
        /// Code is an in/out string defaulting to null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810014)]
        bool StandbySvr([In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Ind goes in by value and Srv is in/out. Nothing is returned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810025)]
        void Status([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Register is an int input. Bit is a ref byte and Value a ref bool marshaled as
        /// VARIANT_BOOL, and the int result comes back separately.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810041)]
        int WriteBit([In] int Register, [In, Out] ref byte Bit, [In, Out] ref bool Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Pwr has a non-empty compiled-in default, unlike the empty defaults on other members.
        /// Omitting it sends that literal string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810055)]
        void SendFillPacked([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out] ref short Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In, Out] ref bool SendWrite, [In, Out, Optional, DefaultParameterValue("pippo"), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Master goes in by value. Node, Ind and Srv are in/out, and Pwr defaults to an empty
        /// string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810066)]
        void SendEnabled([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Address is input only. Subject, Msg and Srv are required in/out values, Attachment
        /// defaults to an empty string, and Pwr defaults to null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810084)]
        void Service_Email([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Subject, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Attachment, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810095)]
        void Read_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Start and stop hours and minutes are separate in/out strings. NBand, Ind and Srv are
        /// in/out shorts, and Pwr defaults to an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810096)]
        void Set_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
    }
}
