/*
 * Declares the managed side of a COM interface whose members the runtime forwards to a COM object
 * created elsewhere; none of the members has a managed body, since each is marked InternalCall.
 * Most calls share one layout: a leading by-value key such as an address, index, code or message,
 * then by-reference In/Out arguments that commonly end in Ind and Srv, and often an optional Pwr
 * string at the tail. Strings cross as BSTRs, and results come back as bool, integer, float, byte,
 * string, VARIANT or Flag values. The interface carries no InterfaceType attribute, so the runtime
 * treats it as dual and early-bound calls go through vtable slots in declaration order; member
 * order must therefore match the server's type library as well as the DispIds. Any failing HRESULT
 * from a call is turned into a managed exception instead of a return value.
 */
namespace Drive_Solririo
{
    using System;
    using Drive_Xcomm;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// COM import of a dispatch interface: the runtime binds each member by its DispId, not by its
    /// order or name, so changing any DispId value breaks calls into the registered server even
    /// when the C# signature still compiles. TypeLibType 0x10 marks the type as hidden in the type
    /// library.
    /// </summary>
    [Guid("C384EA52-C620-492E-A72D-DE0BF4A745D6"), TypeLibType((short) 0x10), ComImport]
    public interface SolriRio___v57
    {
        /// <summary>
        /// The getter and setter share one DispId, as COM properties do; they are told apart by the
        /// property-get or property-put invoke kind, not by separate ids.
        /// </summary>
        [DispId(0x68030000)]
        bool DisabledServer { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] [param: In] set; }

        /// <summary>
        /// Every by-reference parameter is In and Out, so the server may overwrite the caller's
        /// variables; pass locals, not values the caller still needs unchanged. Optional parameters
        /// without a default value are sent as missing, and the server picks its own value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030006)]
        void Enabled_Card([In] int NCard, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref short Delay);

        /// <summary>
        /// VAddress is a by-value 32-bit int here, so unlike the VAddress in Enabled_Card it cannot
        /// be written back; only Svr and the optional Pwr may come back changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030007)]
        void ReadCard([In] int VAddress, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes no arguments and returns a bool, which COM interop marshals from a VARIANT_BOOL by
        /// default; a false result is an ordinary return value and is separate from an exception
        /// raised for a failing HRESULT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030008)]
        bool ConnectSRV();

        /// <summary>
        /// Same empty signature and bool result as ConnectSRV, so the two differ only in DispId and
        /// slot; swapping them compiles without any warning.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030009)]
        bool ConnectWS();

        /// <summary>
        /// Only the destination is passed by value; the message, server index and password go by
        /// reference and may come back altered. The same shape repeats in Send_E_Mail and Send_Fax.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000F)]
        void Send_SMS([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Because Msg goes by reference, reusing one Msg variable across Send_SMS, Send_E_Mail and
        /// Send_Fax sends whatever text the previous call left in it, so reset the variable before
        /// each call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030010)]
        void Send_E_Mail([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// None of the three senders returns a value, so any outcome has to be read from the
        /// by-reference arguments after the call or taken from an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030011)]
        void Send_Fax([In, MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// The result is marshalled as a VARIANT (UnmanagedType.Struct), so callers receive a boxed
        /// object whose runtime type depends on the server and must check it before casting.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030017)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object LocalVoice([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out, Optional] ref short Voice);

        /// <summary>
        /// Same parameter list as LocalVoice; an empty VARIANT from the server arrives as null, so
        /// test for null before the type check on the boxed result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030018)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object VoiceOnTheNet([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out, Optional] ref short Voice);

        /// <summary>
        /// Port is passed by reference as a 32-bit int, so the server can change it during the
        /// call; copy it first if the original value is still needed after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001F)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object WriteSocket([In, MarshalAs(UnmanagedType.BStr)] string IP, [In, Out] ref int Port, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out, Optional] ref short Srv);

        /// <summary>
        /// Pass goes by value and is not written back; the returned BSTR becomes a new managed
        /// string, and a null BSTR becomes null, so test for null as well as for an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030026)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SendPassword([In, MarshalAs(UnmanagedType.BStr)] string Pass);

        /// <summary>
        /// VAddress here is a 16-bit short, while ReadLogCard and DeleteAllMemoryAux take a 32-bit
        /// int; widths must match the type library exactly, or the dispatch call fails with a type
        /// mismatch instead of converting.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002D)]
        void ReadNumTransAux([In] short VAddress, [In, Out] ref short Srv);

        /// <summary>
        /// Srv is an int here, while most other members take Srv as a short. Keep each signature's
        /// width as declared.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002E)]
        void ReadLogCard([In] int VAddress, [In, Out] ref int Srv);

        /// <summary>
        /// Shares ReadLogCard's int VAddress and int Srv and adds a by-reference Pwr that is not
        /// optional, so every call must supply a string for it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002F)]
        void DeleteAllMemoryAux([In] int VAddress, [In, Out] ref int Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Returns a 16-bit value, which fits directly into the short Srv arguments most members
        /// take, but ReadLogCard and DeleteAllMemoryAux take Srv as an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030037)]
        short MaxSrv();

        /// <summary>
        /// Parameterless 16-bit result, the same shape as MaxSrv and MaxEny; each call is a
        /// separate round trip to the COM object rather than a cached field.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030038)]
        short MaxPlc();

        /// <summary>
        /// Ind is a by-value short and Srv goes by reference; the 32-bit result comes back as the
        /// return value, not through a parameter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030039)]
        int PlcType([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// ShortDt, Value and Code are optional by-reference parameters; when omitted they go over
        /// as missing, so the server sees no value at all rather than false or an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003A)]
        int DT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool ShortDt, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Address is a by-value 16-bit number here, whereas DT, PLC_IN and similar members take
        /// Address as a BSTR string; Srv is required and the result is a string, not a number.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003B)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK0([In] short Address, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Address is a string, Ind and Srv go by reference, and there is no Value or Code; apart
        /// from those two shorts, the bool result is the only output.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003E)]
        bool PLC_IN([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Identical signature to PLC_IN, so calling one in place of the other compiles silently
        /// and only the DispId and slot route the call differently.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003F)]
        bool PLC_OUT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Has PLC_IN's three arguments plus the optional Value and Code strings; both go by
        /// reference, so a variable passed as Value may hold different text after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030042)]
        bool WR([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Same arguments as WR, but the result is a 32-bit int rather than a bool, so the two
        /// cannot share a result variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030043)]
        int SV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Takes SV's leading three arguments without Value or Code and returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030044)]
        int EV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// WK1 and K1 lack the Srv parameter that WK0 and K0 carry, so the call cannot select a
        /// server; their argument lists are not interchangeable with the 0-suffixed forms.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030045)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK1([In] short Address, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Parameter list matches PLC_IN and PLC_OUT exactly, including the bool result, so these
        /// three are told apart only by DispId and slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030046)]
        bool MX([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Same parameter list and bool result as WR, so a call written for one compiles against
        /// the other.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030047)]
        bool MY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Address is a short here, unlike MX, so a numeric address compiles against this member
        /// while a string address does not.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030048)]
        bool IH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Combines a short Address with Ind, Srv and the optional by-reference Value and Code, and
        /// returns a bool rather than WK0's string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030049)]
        bool OH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Same signature as WR and MY: string Address, Ind and Srv by reference, optional Value
        /// and Code, bool result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004C)]
        bool WL([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Parameter list matches DT, including the optional bool ShortDt before Value and Code,
        /// and the result is likewise a 32-bit int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004D)]
        int LDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool ShortDt, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Ind is a by-value short and Srv is required by reference; the optional Value and Code
        /// follow, and the call returns a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004E)]
        bool K0([In] short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Lacking Srv moves Value and Code one position to the left compared with K0, so
        /// positional arguments written for K0 bind to the wrong parameters here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004F)]
        bool K1([In] short Ind, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Point is a by-value string with the optional Value and Code after it and no Ind or Srv;
        /// the result is a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003005F)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DataPoint([In, MarshalAs(UnmanagedType.BStr)] string Point, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Takes one by-value string and returns a string; Msg is not by reference here, so the
        /// caller's variable is left unchanged.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006F)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string Send_Log([In, MarshalAs(UnmanagedType.BStr)] string Msg);

        /// <summary>
        /// Parameterless short, the same shape as MaxSrv and MaxPlc.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030077)]
        short MaxEny();

        /// <summary>
        /// Ind is by value and Srv by reference, with a string result; CounterIn1 to CounterIn3 use
        /// the same shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030080)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EnergyData([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Here the required by-value string Value comes first, while Ind and Srv go by reference
        /// and Code is optional, the reverse of the members where Value is optional and trails.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030081)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string AuxEnergy([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Takes a short Address and returns a short; VirtualAddress takes a short named
        /// CPU_Address and returns an int, whose result does not fit a short without narrowing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030082)]
        short CPU_Address([In] short Address, [In, Out] ref short Srv);

        /// <summary>
        /// Num_card is by value; level, Data and Ora are required by-reference strings and XData1
        /// and XData2 are optional, and the short result is separate from any text the call writes
        /// back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003008A)]
        short Local_card([In, MarshalAs(UnmanagedType.BStr)] string Num_card, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Ora, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string XData1, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string XData2);

        /// <summary>
        /// A by-value short index, two required time strings, then Address, Svr and an optional Pwr
        /// by reference; Address is a short here, not the int VAddress of Enabled_Card.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003008B)]
        void Set_Fasce([In] short Num_Fascia, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Fine, [In, Out] ref short Address, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Code is a 32-bit int by value; Srv is required and Data is optional, both by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030093)]
        void Busy([In] int Code, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Data);

        /// <summary>
        /// NameFile is by value and Srv is optional, so the call compiles with the file name alone.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030094)]
        void FrameCapture([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [In, Out, Optional] ref short Srv);

        /// <summary>
        /// Unlike FrameCapture, NameFile goes by reference after a short TimeRecorder, so text
        /// written back replaces the caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030095)]
        void VideoCapture([In] short TimeRecorder, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In, Out, Optional] ref short Srv);

        /// <summary>
        /// Value is a by-value short and Srv may be omitted; SetLowerLimit has the identical
        /// signature, so swapping the two compiles.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030096)]
        void SetUpperLimit([In] short Value, [In, Out, Optional] ref short Srv);

        /// <summary>
        /// Identical to SetUpperLimit apart from DispId and slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030097)]
        void SetLowerLimit([In] short Value, [In, Out, Optional] ref short Srv);

        /// <summary>
        /// Destination is a 32-bit int by value, unlike VideoCapture's short TimeRecorder; NameFile
        /// is required and by reference, and Srv is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030098)]
        void MyVideo([In] int Destination, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In, Out, Optional] ref short Srv);

        /// <summary>
        /// Returns a 32-bit int; VirtualCpu_Address takes the same short CPU_Address and adds
        /// Master and Node by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003009E)]
        int VirtualAddress([In] short CPU_Address, [In, Out] ref short Srv);

        /// <summary>
        /// Process is a by-value int and the result is a 32-bit float; BufferCount is the other
        /// float-returning member.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300A3)]
        float TaskTime([In] int Process, [In, Out] ref short Srv);

        /// <summary>
        /// One by-value command string in and one string out; SysCnfAux and SysCnfPlc add an
        /// optional by-reference Value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300A4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnf([In, MarshalAs(UnmanagedType.BStr)] string Command);

        /// <summary>
        /// Short Address by value with Ind and Srv by reference and a string result, unlike SV,
        /// which takes a string Address and returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300B1)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MSV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// MSV's arguments plus the optional by-reference Value and Code; the result is again a
        /// string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300B2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MEV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Ind is a by-value short and Pwr is required here, not optional, so each call must pass a
        /// string for it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300BA)]
        void ResetInput([In] short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// ValueLed is the only by-value argument; ValueBuzzer, Ind, Srv and the required Pwr all
        /// go by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300C2)]
        void SetLedPRX([In] short ValueLed, [In, Out] ref short ValueBuzzer, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Num_Inp is by value, and Ind goes by reference after it, whereas ResetInput takes Ind by
        /// value; Pwr is required here too.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300CA)]
        void ResetOneInput([In] short Num_Inp, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Value is a by-value string and TimeOFF a by-reference short placed before Ind and Srv;
        /// Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300D2)]
        void WriteDSPBuzzer([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same signature as WriteDSPBuzzer; only DispId and slot distinguish the two.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300D3)]
        void WriteDSPBackLight([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Nine of the ten parameters go by reference, and six shorts sit between Msg and Ind, so
        /// positional calls must keep that exact order; named arguments keep the settings from
        /// shifting into the wrong slots.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300D4)]
        void DSPWriteMsg([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out] ref short Num_Line, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// MsgL1 is by value while MsgL2 and MsgL3 go by reference; there is no Num_Line, and the
        /// mode and time shorts follow in the same order as in DSPWriteMsg.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300D5)]
        void DSPWrite3Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Adds MsgL4 after MsgL3; the mode and time shorts, Ind, Srv and the optional Pwr keep the
        /// same relative order as in DSPWrite3Msg.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300D6)]
        void DSPWrite4Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Returns nothing and takes Ind by value, so Srv and the optional Pwr are the only
        /// arguments that can come back changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300D7)]
        void ReadDisplay([In] short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Button is by value and Ind by reference, the reverse of ReadDisplay, where Ind is the
        /// by-value argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300DF)]
        void ResetButtonDSP([In] short Button, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// SysCnf plus an optional by-reference Value that may hold different text after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300F0)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfAux([In, MarshalAs(UnmanagedType.BStr)] string Command, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Same signature as SysCnfAux, so the two are told apart only by DispId and slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300F1)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfPlc([In, MarshalAs(UnmanagedType.BStr)] string Command, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// A single by-value string and no result, so a failure can surface only as an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300F2)]
        void ProcessName([In, MarshalAs(UnmanagedType.BStr)] string Name);

        /// <summary>
        /// WordOut comes first and goes by reference, so even the main data string may be replaced
        /// by the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300FA)]
        void SetAllOutput([In, Out, MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Code is a 32-bit int by value; Value and Pwr are both optional, with Value before Pwr,
        /// so passing Pwr positionally requires a Value as well.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300FB)]
        void SubCode([In] int Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Value is a by-value short; Ind and Srv follow by reference and Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300FC)]
        void ReadLogCassaforte([In] short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// CardNum, level, the expiry date and time strings, and Timeframes all go by reference, so
        /// the server may write them back along with the returned string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030112)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WriteCard([In] int CodeImp, [In, Out] ref int CardNum, [In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In, Out] ref short Timeframes, [In, Out, Optional] ref int Data1, [In, Out, Optional] ref int Data2);

        /// <summary>
        /// CodeA and LivA are required, while CodeB and LivB are optional and come after Pwr; to
        /// pass CodeB positionally a Pwr must be given too, or named arguments used.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003011B)]
        void WriteValidCode([In] int CodeA, [In, Out] ref short LivA, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref int CodeB, [In, Out, Optional] ref short LivB);

        /// <summary>
        /// The trailing value3 to Value8 and Code are optional; a caller passes only as many as
        /// needed, and the rest go over as missing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030126)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string value3, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value4, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value5, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value6, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value7, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value8);

        /// <summary>
        /// Value is a 32-bit int by value, followed by Ind, Srv and an optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003012F)]
        void SetOutPrx([In] int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same signature as WR, MY and WL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003013E)]
        bool WY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Returns an unsigned byte, 0 to 255, for a by-value string; WordDecode instead takes an
        /// int and returns a Flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030147)]
        byte ByteDecode([In, MarshalAs(UnmanagedType.BStr)] string CodeByte);

        /// <summary>
        /// The Value string comes first by value, then Ind, Srv and an optional Pwr by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030150)]
        void CommandScene([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind is by value and Srv by reference, with no result; WriteDimmer takes Ind by reference
        /// instead.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030151)]
        void ReadDimmer([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Register is by value and Value is a by-reference short, so the caller's Value may hold a
        /// different number after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030152)]
        void WriteDimmer([In] short Register, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes no arguments and returns nothing, so a failure can surface only as an exception
        /// raised from the returned HRESULT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015B)]
        void StartServer();

        /// <summary>
        /// Same empty signature as StartServer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015C)]
        void StartWorkstation();

        /// <summary>
        /// myName is by value; ISActive is a by-reference bool that may come back changed alongside
        /// the int result, so read both after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015D)]
        int SerchApp([In, MarshalAs(UnmanagedType.BStr)] string myName, [In, Out] ref bool ISActive);

        /// <summary>
        /// lForm is marshalled as an IDispatch pointer, so the object passed has to be reachable
        /// through IDispatch, and as a by-reference argument the reference itself may be replaced.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030177)]
        void LockMouse([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lForm);

        /// <summary>
        /// Takes no arguments, unlike LockMouse, which takes a form reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030178)]
        void UnlockMouse();

        /// <summary>
        /// Flag here is a by-value short parameter, not the Flag type; Srv is required and Value
        /// optional, both by reference, with a bool result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030189)]
        bool Ext_Process_Flag([In] short Flag, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// By-value Value string, then Ind, Srv and an optional Pwr, the same layout as
        /// WriteDSPSetting.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030192)]
        void WriteEnabledCnfDSP([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Code is a by-value string here, not an int as in Busy or SubCode.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030193)]
        void WriteDSPSetting([In, MarshalAs(UnmanagedType.BStr)] string Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Cmd is by value; Id takes the place Ind holds elsewhere, and the optional trailing
        /// string is Value, not Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003019C)]
        void MultimediaPlayer([In, MarshalAs(UnmanagedType.BStr)] string Cmd, [In, Out] ref short Id, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// key is a by-value short; name1, name2, nameValue and Value are all required by-reference
        /// strings, and the result is a separate string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003019E)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IntSyswin([In] short key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Ind is by value and Srv by reference, with a string result; CounterIn2 and CounterIn3
        /// share this signature exactly.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301A8)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn1([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Same signature as CounterIn1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301A9)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn2([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Same signature as CounterIn1 and CounterIn2.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301AA)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn3([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Takes the same Ind and Srv as the CounterIn members but returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301AB)]
        void ReadCounter([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Parameterless call with a string result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301AC)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ObjVersion();

        /// <summary>
        /// DefaultParameterValue("") means that when this argument is omitted, the caller sends an
        /// empty string rather than a missing argument. That is a different value from a plain
        /// Optional parameter without a default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301BB)]
        int DTHP([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short NumReg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Flag is a type declared elsewhere and is returned directly from the dispatch call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301BC)]
        Flag HP_ReadIO([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// An omitted Value is sent as "*", not as an empty string, so leaving it out and passing
        /// "" reach the server as different requests.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301C6)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string XML([In, MarshalAs(UnmanagedType.BStr)] string Registry, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Root, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Section, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In, Out, Optional, DefaultParameterValue("*"), MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Buffer is a 32-bit int by value and the result is a 32-bit float.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301D9)]
        float BufferCount([In] int Buffer, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// A plain C# default parameter: callers that omit Pause pass 10.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301DB)]
        void CallFilter([In] int Pause = 10);

        /// <summary>
        /// Index is a by-value short, separate from the Ind that follows by reference; Pwr is
        /// optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301E6)]
        void ReadDaikinMode([In] short Index, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Command is a by-value int and Value a required by-reference string placed before Ind and
        /// Srv; there is no Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301F1)]
        void HP_ReadConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// HP_ReadConfiguration's arguments plus a required Pwr at the end.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301F2)]
        void HP_WriteConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// DayWeek is by value here, while HP_WriteChrono passes it by reference near the end of
        /// its list; Master and Node may come back changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301F3)]
        void HP_ReadChrono([In] short DayWeek, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Fifteen parameters: Master by value, then Node, Group, Hour1 to Hour8, DayWeek, Ind, Srv
        /// and a required Pwr by reference; named arguments keep one hour from shifting into the
        /// next.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301F4)]
        void HP_WriteChrono([In] short Master, [In, Out] ref short Node, [In, Out] ref short Group, [In, Out] ref short Hour1, [In, Out] ref short Hour2, [In, Out] ref short Hour3, [In, Out] ref short Hour4, [In, Out] ref short Hour5, [In, Out] ref short Hour6, [In, Out] ref short Hour7, [In, Out] ref short Hour8, [In, Out] ref short DayWeek, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Adds MasterIO, SlaveIO and the bool IS_Slave to ResetOneInput's arguments, all by
        /// reference; Pwr stays required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301F5)]
        void ResetOneInputIO([In] short Num_Inp, [In, Out] ref short MasterIO, [In, Out] ref short SlaveIO, [In, Out] ref bool IS_Slave, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Mode is a byte and Channel, Value and both delays are shorts, so numbers outside those
        /// ranges must be narrowed by the caller before the call. An omitted Attended goes over as
        /// missing, and an omitted Pwr as "".
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030200)]
        void DMX_SetValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Value, [In, Out] ref short Delay1, [In, Out] ref short Delay2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional] ref bool Attended, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same Mode and Channel types as DMX_SetValue but no value, delays or Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030201)]
        void DMX_ReadValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Identical signature to DMX_ReadValue, so the two are told apart only by DispId and slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030202)]
        void DMX_ReadDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Value is a byte here, whereas DMX_SetValue takes a short Value; the two are not
        /// interchangeable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030203)]
        void DMX_WriteDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref byte Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind is by value here, unlike the other DMX members, and an omitted Pwr is sent as an
        /// empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030204)]
        void DMX_Reset([In] short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind is a 32-bit int here, while most members use a short Ind. Data goes by reference and
        /// can carry the result back, which matters in ReadValue below.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003020F)]
        void WriteValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Identical signature to WriteValue, so a swapped call compiles; Data is sent in and read
        /// back through the same variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030210)]
        void ReadValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes a by-value int and returns a Flag directly, as HP_ReadIO does.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030211)]
        Flag WordDecode([In] int WordValue);

        /// <summary>
        /// An omitted Master is sent as 5, not 0, and Enabled_PhonePass uses the same default.
        /// CheckPhone, ReadPhone and DeleteAllPhone instead default their MasterHP to 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021C)]
        void Enabled_Phone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, Optional, DefaultParameterValue((short) 5)] ref short Master, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind is a 32-bit int; the trailing optional MasterHP is a bool here, whereas CheckPhone,
        /// ReadPhone and DeleteAllPhone take MasterHP as a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021D)]
        void DeleteGsmLog([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref bool MasterHP);

        /// <summary>
        /// When NumLog is omitted, the caller sends 0xFFFF, which is 65535.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021E)]
        void ReadGsmLog([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In, Out, Optional] ref bool MasterHP, [In, Out, Optional, DefaultParameterValue(0xFFFF)] ref int NumLog);

        /// <summary>
        /// NPhone is by value and Ind is a 32-bit int by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021F)]
        void CheckPhone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue((short) 0)] ref short MasterHP);

        /// <summary>
        /// Ind is a by-value 32-bit int here, not by reference as in CheckPhone.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030220)]
        void ReadPhone([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue((short) 0)] ref short MasterHP);

        /// <summary>
        /// Same signature as ReadPhone, so the two differ only in DispId and slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030221)]
        void DeleteAllPhone([In] int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue((short) 0)] ref short MasterHP);

        /// <summary>
        /// MyMonth is a byte while MyYear is a string, so a year has to be formatted as text before
        /// the call; all three trailing arguments are optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030222)]
        void Log_Show([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [In, Out, Optional] ref byte MyMonth, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string MyYear, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string RootData);

        /// <summary>
        /// Send_SMS with Ind inserted before Srv; Pwr is required, as in Send_SMS.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003022A)]
        void Send_SMS_HP([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Both conversions take and return a 32-bit int. Which word layout they assume is fixed on
        /// the server side, so do not replace them with local casts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030235)]
        int WordToInteger([In] int Valore);

        /// <summary>
        /// The reverse direction of WordToInteger: an int in and an int out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030236)]
        int IntegertoWord([In] int Value);

        /// <summary>
        /// Enabled_Phone's arguments with a short TimeFrame between Activity and VAddress, so
        /// positional calls written for Enabled_Phone no longer line up.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030241)]
        void Enabled_PhonePass([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref short TimeFrame, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, Out, Optional, DefaultParameterValue((short) 5)] ref short Master, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// NBand is a by-value short and Ind a 32-bit int by reference; Pwr defaults to an empty
        /// string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003024C)]
        void Read_Band([In] short NBand, [In, Out] ref int Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same layout as Set_Fasce: a by-value short index, two time strings, then Address, Svr
        /// and an optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003024D)]
        void Set_Band([In] short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out] ref short Address, [In, Out] ref short Svr, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Master is by value; Line, Ballast and Value are shorts by reference, and Pwr defaults to
        /// an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030258)]
        void DALI_OnOff_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same layout as DALI_OnOff_Ballast, with Group in the Ballast position.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030259)]
        void DALI_OnOff_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// level and Fade are bytes, so each is limited to 0 to 255 and larger values must be
        /// narrowed by the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025A)]
        void DALI_Dimmer_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same layout as DALI_Dimmer_Ballast, with Group in the Ballast position.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025B)]
        void DALI_Dimmer_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// The scene arrays go by reference as SAFEARRAYs; the element type the server expects is
        /// not stated here, so pass arrays whose element type matches the type library.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025C)]
        void DALI_Go_To_Scene([In] short Master, [In, Out] ref Array SceneL1, [In, Out] ref Array SceneL2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind by value and Srv by reference, with no result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025D)]
        void HP_ReadStatusDALI([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// All five arguments go by reference, including the bool PacWrite and the int Cmd, and the
        /// string result comes back in addition to them; SendFillPacked takes Cmd as a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030270)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FillPacket([In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref bool PacWrite, [In, Out] ref int Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd);

        /// <summary>
        /// Master is by value; Zone is a short and Value a 32-bit int, both by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027B)]
        void Set_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same Master and Zone as Set_Digital_AV, without Value or Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027C)]
        void Read_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Command sits between Zone and Value; Value is a 32-bit int here, as in Set_Digital_AV.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027D)]
        void Set_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same Master, Zone and Command as Set_Analog_AV, without Value or Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027E)]
        void Read_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Scenery is a by-reference short and Pwr defaults to an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027F)]
        void Set_Scenery_AV([In] short Master, [In, Out] ref short Scenery, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// IR_Command is a SAFEARRAY passed by reference, so the server may replace or resize it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030280)]
        void IR_Command_AV([In] short Master, [In, Out] ref Array IR_Command, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Master by value, Ind and Srv by reference, and Pwr defaults to an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003028B)]
        void Reset_AV([In] short Master, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// CPU_Address is by value and Master, Node and Srv go by reference, with an int result,
        /// like VirtualAddress.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003029B)]
        int VirtualCpu_Address([In] short CPU_Address, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Srv);

        /// <summary>
        /// This is the only member with an optional by-value string: an omitted Value is sent as
        /// "".
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003029E)]
        bool StandbySvr([In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Value, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Ind by value and Srv by reference, with no result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302A9)]
        void Status([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Bit is a byte and Value a bool, and both go by reference, so the server can write back
        /// the bit state it actually applied.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302B9)]
        int WriteBit([In] int Register, [In, Out] ref byte Bit, [In, Out] ref bool Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// When Pwr is omitted, the default string declared in the attribute is sent, not an empty
        /// string; this differs from every other optional Pwr in the interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302C7)]
        void SendFillPacked([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out] ref short Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In, Out] ref bool SendWrite, [In, Out, Optional, DefaultParameterValue("PASSWORD_PLACEHOLDER"), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Pwr defaults to an empty string here, unlike the Pwr of SendFillPacked.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302D2)]
        void SendEnabled([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Subject and Msg are required by reference; Attachment defaults to an empty string, while
        /// the optional Pwr after it has no default value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302E4)]
        void Service_Email([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Subject, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Attachment, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Master is by value and NBand by reference, whereas Read_Band takes NBand by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302EF)]
        void Read_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// The start and stop times go as separate hour and minute strings, unlike Set_Band, which
        /// takes single StartHour and StopHour strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302F0)]
        void Set_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
    }
}
