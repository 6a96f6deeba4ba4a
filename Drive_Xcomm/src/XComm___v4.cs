/*
 * Lets .NET code call an external COM object through an imported dual interface; no member here
 * has a managed body, so the runtime sends each call to the COM object's vtable slot or dispatch
 * ID. On each call the interop marshaller converts arguments on the way in: string becomes BSTR,
 * bool becomes VARIANT_BOOL and object becomes VARIANT. It converts every by-reference argument
 * back on return, so the caller sees whatever the COM side wrote. Most methods take one input by
 * value, then a chain of by-reference arguments, usually Ind, Srv or Svr, and often an optional
 * Pwr string. The only state declared on the interface itself is the DisabledServer property.
 */
namespace Drive_Xcomm
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport binds this type to an existing COM interface, and the Guid is the interface ID
    /// used when a COM object is cast to this type, so changing it makes the cast fail. FHidden
    /// only hides the interface in type library browsers. There is no InterfaceType attribute, so
    /// the interface is treated as dual. The member order below therefore defines the vtable layout
    /// and must match the server's; inserting, removing or reordering members sends early-bound
    /// calls to the wrong method.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FHidden), Guid("B22CC4EB-1BFC-4ECD-8671-DD410288BD79")]
    public interface XComm___v4
    {
        /// <summary>
        /// Both accessors share one DispId because COM exposes a property get and put under a
        /// single dispatch ID with different invoke kinds. The value crosses as VARIANT_BOOL, so
        /// the COM value -1 reads back as true and 0 as false.
        /// </summary>
        [DispId(0x68030000)]
        bool DisabledServer { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] [param: In] set; }
        /// <summary>
        /// NCard goes in by value, while Activity, VAddress and Svr go both ways. C# lets callers
        /// of COM interfaces drop the ref keyword; the compiler then passes a hidden temporary, and
        /// any value the COM side writes back is lost. Pwr and Delay are optional with no default
        /// attribute, so an omitted one is sent as its type's default: null for the string and 0
        /// for the short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030006)]
        void Enabled_Card([In] int NCard, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [Out, Optional, MarshalAs(UnmanagedType.BStr), In] ref string Pwr, [Out, Optional, In] ref short Delay);
        /// <summary>
        /// VAddress is an int by value, so only Svr and a supplied Pwr can carry data back to the
        /// caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030007)]
        void ReadCard([In] int VAddress, [In, Out] ref short Svr, [Out, Optional, MarshalAs(UnmanagedType.BStr), In] ref string Pwr);
        /// <summary>
        /// Takes no arguments, and the VARIANT_BOOL result is the only thing the caller gets back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030008)]
        bool ConnectSRV();
        /// <summary>
        /// Same shape as ConnectSRV; the two differ only in dispatch ID, so swapping their DispIds
        /// would silently call the other member.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030009)]
        bool ConnectWS();
        /// <summary>
        /// The phone number goes in by value, but Msg, Srv and Pwr are all required by-reference
        /// arguments, so a caller must supply variables for all three to see anything written back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000F)]
        void Send_SMS([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Same argument layout as Send_SMS and Send_Fax, differing only in the first string and
        /// the dispatch ID; calling code can share one pattern for all three as long as each keeps
        /// its own DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030010)]
        void Send_E_Mail([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Identical in shape to Send_E_Mail; FaxNumber is the only by-value argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030011)]
        void Send_Fax([In, MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// The return value is marked Struct, which marshals the object as a VARIANT. The caller
        /// receives whatever boxed value the COM side places there and must test its runtime type
        /// before casting. Voice is optional and by reference.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030017)]
        object LocalVoice([In, MarshalAs(UnmanagedType.BStr)] string Msg, [Out, Optional, In] ref short Voice);
        /// <summary>
        /// Same signature as LocalVoice, with a VARIANT result and an optional by-reference Voice;
        /// only the dispatch ID differs.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030018)]
        object VoiceOnTheNet([In, MarshalAs(UnmanagedType.BStr)] string Msg, [Out, Optional, In] ref short Voice);
        /// <summary>
        /// IP is by value, but Port is an int by reference. A caller passing a literal without ref
        /// gets a temporary, so any port the COM side writes back is lost. Srv is optional, and the
        /// result is a VARIANT, as in LocalVoice.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x6003001F)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object WriteSocket([In, MarshalAs(UnmanagedType.BStr)] string IP, [In, Out] ref int Port, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [Optional, Out, In] ref short Srv);
        /// <summary>
        /// One BSTR goes in and one comes back. A null BSTR is turned into a null managed string,
        /// so check the result before using it.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030026)]
        string SendPassword([In, MarshalAs(UnmanagedType.BStr)] string Pass);
        /// <summary>
        /// VAddress is a short here, while ReadCard, ReadLogCard and DeleteAllMemoryAux take an
        /// int. An int value needs an explicit cast, and only -32768 to 32767 can be expressed; for
        /// example, 40000 does not fit.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002D)]
        void ReadNumTransAux([In] short VAddress, [In, Out] ref short Srv);
        /// <summary>
        /// Srv is an int here rather than the short used by most members, so a short variable
        /// cannot be passed by ref; the caller needs an int variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002E)]
        void ReadLogCard([In] int VAddress, [In, Out] ref int Srv);
        /// <summary>
        /// Pwr is required here, unlike the many members where it is optional, and Srv is an int as
        /// in ReadLogCard.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002F)]
        void DeleteAllMemoryAux([In] int VAddress, [In, Out] ref int Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Takes no arguments and returns a 16-bit value; MaxPlc and MaxEny have the same shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030037)]
        short MaxSrv();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030038)]
        short MaxPlc();
        /// <summary>
        /// Ind is passed by value here, though most neighbouring members pass it by reference, so
        /// only Srv can come back changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030039)]
        int PlcType([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Address is a string in, Ind and Srv go both ways, and ShortDt, Value and Code are
        /// optional. An omitted ShortDt is sent as false, the bool default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003A)]
        int DT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Out, In, Optional] ref bool ShortDt, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Address is a short here, where DT takes a string, and the result is a BSTR rather than
        /// an int.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x6003003B)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string WK0([In] short Address, [In, Out] ref short Srv, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// PLC_IN and PLC_OUT take the same three arguments and return bool; they differ only in
        /// dispatch ID.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003E)]
        bool PLC_IN([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003F)]
        bool PLC_OUT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Returns bool, while SV below takes the same five arguments and returns int, so callers
        /// switching between them must change how they handle the result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030042)]
        bool WR([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Value, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Same arguments as WR, but the result is an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030043)]
        int SV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Value, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Takes only Address, Ind and Srv, with no optional Value or Code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030044)]
        int EV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Unlike WK0 it has no Srv argument, so only Address and the optional Value and Code reach
        /// the COM side.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030045)]
        string WK1([In] short Address, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Value, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Three-argument form with no Value or Code; MY below adds both as optional strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030046)]
        bool MX([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Same shape as WR and WY: a string Address, by-reference Ind and Srv, and optional Value
        /// and Code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030047)]
        bool MY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Value, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Address is a short by value, where MX and MY take a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030048)]
        bool IH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// OH is IH plus optional Value and Code, following the same pattern as MX to MY.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030049)]
        bool OH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Value, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Same five-argument shape as WR and WY, with a bool result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004C)]
        bool WL([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Value, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Same argument list as DT, including the optional ShortDt bool; only the dispatch ID
        /// differs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004D)]
        int LDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Out, Optional, In] ref bool ShortDt, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Value, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Ind is by value here, unlike the by-reference Ind in most members, and Value and Code
        /// are optional.
        /// </summary>
        [DispId(0x6003004E)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool K0([In] short Ind, [In, Out] ref short Srv, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Value, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Same as K0 but with no Srv argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004F)]
        bool K1([In] short Ind, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Value, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Takes a point string plus the optional Value and Code; no Ind or Srv is involved.
        /// </summary>
        [DispId(0x6003005F)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DataPoint([In, MarshalAs(UnmanagedType.BStr)] string Point, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Value, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// One BSTR in and one BSTR out, with no by-reference arguments.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x6003006F)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string Send_Log([In, MarshalAs(UnmanagedType.BStr)] string Msg);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030077)]
        short MaxEny();
        /// <summary>
        /// Ind is by value and Srv by reference; the result comes back as a BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030080)]
        string EnergyData([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Value is a required by-value input here and Code is optional, the reverse of members
        /// where Value is an optional reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030081)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string AuxEnergy([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Returns a short, while VirtualAddress takes a short CPU_Address and returns an int, so
        /// passing one result to the other needs a cast and a range check.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030082)]
        short CPU_Address([In] short Address, [In, Out] ref short Srv);
        /// <summary>
        /// Five strings go by reference after Num_card; level, Data and Ora are required, and
        /// XData1 and XData2 are optional. The short result is separate from any string the COM
        /// side writes back.
        /// </summary>
        [DispId(0x6003008A)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short Local_card([In, MarshalAs(UnmanagedType.BStr)] string Num_card, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Ora, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string XData1, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string XData2);
        /// <summary>
        /// Inizio and Fine are required by-reference strings, and Address is a short by reference;
        /// Set_Band below has the same parameter shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003008B)]
        void Set_Fasce([In] short Num_Fascia, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Fine, [In, Out] ref short Address, [In, Out] ref short Svr, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Code is an int by value, Srv goes both ways, and Data is an optional string.
        /// </summary>
        [DispId(0x60030093)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Busy([In] int Code, [In, Out] ref short Srv, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Data);
        /// <summary>
        /// Only NameFile is required; Srv is optional here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030094)]
        void FrameCapture([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [Out, Optional, In] ref short Srv);
        /// <summary>
        /// TimeRecorder is a short by value, and NameFile is a required reference, unlike
        /// FrameCapture where the file name is by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030095)]
        void VideoCapture([In] short TimeRecorder, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [Out, Optional, In] ref short Srv);
        /// <summary>
        /// The order of attributes inside the brackets has no effect, so this Srv behaves like the
        /// one in SetLowerLimit: optional and in both directions.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030096)]
        void SetUpperLimit([In] short Value, [Optional, In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030097)]
        void SetLowerLimit([In] short Value, [Out, Optional, In] ref short Srv);
        /// <summary>
        /// Destination is an int by value; NameFile is required and Srv optional.
        /// </summary>
        [DispId(0x60030098)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void MyVideo([In] int Destination, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [Out, Optional, In] ref short Srv);
        /// <summary>
        /// Returns an int built from a short input, so its range is wider than CPU_Address's short
        /// result.
        /// </summary>
        [DispId(0x6003009E)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int VirtualAddress([In] short CPU_Address, [In, Out] ref short Srv);
        /// <summary>
        /// Returns a single-precision float, so whole numbers above 16777216 may not be represented
        /// exactly.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300A3)]
        float TaskTime([In] int Process, [In, Out] ref short Srv);
        /// <summary>
        /// One command string in and one string out; SysCnfAux and SysCnfPlc take the same command
        /// and add an optional by-reference Value.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300A4)]
        string SysCnf([In, MarshalAs(UnmanagedType.BStr)] string Command);
        /// <summary>
        /// Address is a short by value, and Ind and Srv go both ways; the result is a BSTR.
        /// </summary>
        [DispId(0x600300B1)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string MSV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// MEV is MSV plus optional Value and Code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300B2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MEV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Value, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Pwr is required here, so callers must always pass a string variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300BA)]
        void ResetInput([In] short Ind, [In, Out] ref short Srv, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// ValueLed is by value, but ValueBuzzer is a short by reference, so both controls arrive
        /// in one call with different directions.
        /// </summary>
        [DispId(0x600300C2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetLedPRX([In] short ValueLed, [In, Out] ref short ValueBuzzer, [In, Out] ref short Ind, [In, Out] ref short Srv, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Num_Inp is by value; Ind, Srv and a required Pwr go both ways.
        /// </summary>
        [DispId(0x600300CA)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetOneInput([In] short Num_Inp, [In, Out] ref short Ind, [In, Out] ref short Srv, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Value is a by-value string and TimeOFF a by-reference short; Pwr is optional.
        /// </summary>
        [DispId(0x600300D2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPBuzzer([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Same shape as WriteDSPBuzzer, differing only in dispatch ID.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300D3)]
        void WriteDSPBackLight([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, Out, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ten arguments, nine of them by reference, and only Pwr is optional. A caller that drops
        /// ref on the shorts gets temporaries for each, which is acceptable only when none of the
        /// written-back values are needed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300D4)]
        void DSPWriteMsg([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out] ref short Num_Line, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, Out, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// MsgL1 is by value, while MsgL2 and MsgL3 are by reference and required. Unlike
        /// DSPWriteMsg there is no Num_Line argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300D5)]
        void DSPWrite3Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [Out, MarshalAs(UnmanagedType.BStr), In] ref string MsgL2, [Out, MarshalAs(UnmanagedType.BStr), In] ref string MsgL3, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Twelve arguments, with four line strings of which only MsgL1 is by value. LineMode
        /// marked [Out, In] behaves the same as [In, Out].
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300D6)]
        void DSPWrite4Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [MarshalAs(UnmanagedType.BStr), Out, In] ref string MsgL2, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [Out, In] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, Out, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind is by value and Pwr optional.
        /// </summary>
        [DispId(0x600300D7)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDisplay([In] short Ind, [In, Out] ref short Srv, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Button is by value; Ind is by reference here, unlike ReadDisplay.
        /// </summary>
        [DispId(0x600300DF)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetButtonDSP([In] short Button, [Out, In] ref short Ind, [In, Out] ref short Srv, [Optional, Out, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Command is by value and Value is an optional reference; SysCnfPlc has the identical
        /// shape.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600300F0)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string SysCnfAux([In, MarshalAs(UnmanagedType.BStr)] string Command, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// Same signature as SysCnfAux; only the dispatch ID differs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300F1)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfPlc([In, MarshalAs(UnmanagedType.BStr)] string Command, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// Passes one string and returns nothing, so the caller gets no confirmation back through
        /// this call.
        /// </summary>
        [DispId(0x600300F2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ProcessName([In, MarshalAs(UnmanagedType.BStr)] string Name);
        /// <summary>
        /// WordOut is a required by-reference string, so the COM side can rewrite it along with Ind
        /// and Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300FA)]
        void SetAllOutput([In, Out, MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, Out, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Code is an int by value; Value and Pwr are both optional references.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300FB)]
        void SubCode([In] int Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, Out, In, MarshalAs(UnmanagedType.BStr)] ref string Value, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Value is a short by value; Ind and Srv go both ways and Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300FC)]
        void ReadLogCassaforte([In] short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, Out, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// CodeImp goes in by value, while CardNum, level, FlagControl, DateScad, HourScad and
        /// Timeframes go both ways. Data1 and Data2 are optional ints and are sent as 0 when
        /// omitted. The result is a BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030112)]
        string WriteCard([In] int CodeImp, [In, Out] ref int CardNum, [In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In, Out] ref short Timeframes, [Out, Optional, In] ref int Data1, [Out, Optional, In] ref int Data2);
        /// <summary>
        /// CodeA and LivA are required, and CodeB and LivB optional; an omitted pair is sent as 0
        /// and 0. Pwr sits between them, so positional calls that want CodeB must also supply Pwr.
        /// </summary>
        [DispId(0x6003011B)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteValidCode([In] int CodeA, [In, Out] ref short LivA, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, Out, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Out, Optional, In] ref int CodeB, [Optional, Out, In] ref short LivB);
        /// <summary>
        /// value1, value2, Ind and Srv are required references, and Code plus value3 through Value8
        /// are optional. A call therefore takes between five and twelve arguments, and the result
        /// is a BSTR.
        /// </summary>
        [DispId(0x60030126)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value2, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Code, [Optional, Out, In, MarshalAs(UnmanagedType.BStr)] ref string value3, [Optional, Out, In, MarshalAs(UnmanagedType.BStr)] ref string Value4, [Optional, Out, In, MarshalAs(UnmanagedType.BStr)] ref string Value5, [Optional, Out, In, MarshalAs(UnmanagedType.BStr)] ref string Value6, [Optional, Out, In, MarshalAs(UnmanagedType.BStr)] ref string Value7, [Optional, Out, In, MarshalAs(UnmanagedType.BStr)] ref string Value8);
        /// <summary>
        /// Value is an int by value; Ind and Srv go both ways and Pwr is optional.
        /// </summary>
        [DispId(0x6003012F), MethodImpl(MethodImplOptions.InternalCall)]
        void SetOutPrx([In] int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, Out, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Same shape as WR and WL, with a bool result.
        /// </summary>
        [DispId(0x6003013E)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool WY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Value, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Returns a byte, so every result lies between 0 and 255.
        /// </summary>
        [DispId(0x60030147)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        byte ByteDecode([In, MarshalAs(UnmanagedType.BStr)] string CodeByte);
        /// <summary>
        /// Value is a by-value string; Ind, Srv and an optional Pwr follow.
        /// </summary>
        [DispId(0x60030150)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CommandScene([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, Out, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind is by value and only Srv can come back changed.
        /// </summary>
        [DispId(0x60030151)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDimmer([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Register is a short by value, and Value is a short by reference, so the COM side can
        /// rewrite it.
        /// </summary>
        [DispId(0x60030152)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDimmer([In] short Register, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, Out, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Takes nothing and returns nothing, so success can only be checked through other members.
        /// </summary>
        [DispId(0x6003015B)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void StartServer();
        /// <summary>
        /// Same empty signature as StartServer, with a different dispatch ID.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003015C)]
        void StartWorkstation();
        /// <summary>
        /// myName goes in, and ISActive is a by-reference bool beside the int result, so reading it
        /// needs a bool variable passed with ref.
        /// </summary>
        [DispId(0x6003015D)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int SerchApp([In, MarshalAs(UnmanagedType.BStr)] string myName, [In, Out] ref bool ISActive);
        /// <summary>
        /// lForm is marshalled as an IDispatch pointer, so the object passed must expose IDispatch
        /// to COM. Because it is by reference, the caller's variable can be replaced on return.
        /// </summary>
        [DispId(0x60030177)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void LockMouse([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lForm);
        /// <summary>
        /// Takes no arguments; it does not receive the object that was passed to LockMouse.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030178)]
        void UnlockMouse();
        /// <summary>
        /// Flag is a short by value; Srv goes both ways and Value is optional.
        /// </summary>
        [DispId(0x60030189)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool Ext_Process_Flag([In] short Flag, [In, Out] ref short Srv, [Optional, Out, In, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// Value is a by-value string; Ind, Srv and an optional Pwr follow.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030192)]
        void WriteEnabledCnfDSP([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, Out, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Same shape as WriteEnabledCnfDSP, with Code as the string input.
        /// </summary>
        [DispId(0x60030193)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPSetting([In, MarshalAs(UnmanagedType.BStr)] string Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, Out, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Cmd is by value, Id and Srv go both ways, and Value is an optional reference.
        /// </summary>
        [DispId(0x6003019C)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void MultimediaPlayer([In, MarshalAs(UnmanagedType.BStr)] string Cmd, [In, Out] ref short Id, [In, Out] ref short Srv, [Optional, Out, In, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// key is a short by value, and four strings are required by-reference arguments; the
        /// result is a separate BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003019E)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IntSyswin([In] short key, [MarshalAs(UnmanagedType.BStr), Out, In] ref string name1, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string name2, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [MarshalAs(UnmanagedType.BStr), Out, In] ref string Value);
        /// <summary>
        /// CounterIn1, CounterIn2 and CounterIn3 share one signature and differ only in dispatch
        /// ID.
        /// </summary>
        [DispId(0x600301A8)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn1([In] short Ind, [In, Out] ref short Srv);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301A9)]
        string CounterIn2([In] short Ind, [In, Out] ref short Srv);
        [DispId(0x600301AA)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn3([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Same arguments as the CounterIn members, but it returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301AB)]
        void ReadCounter([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Takes no arguments and returns a BSTR.
        /// </summary>
        [DispId(0x600301AC)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ObjVersion();
        /// <summary>
        /// Value has an empty-string default, so omitting it sends an empty BSTR rather than null.
        /// NumReg is the extra by-reference short compared with DT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301BB)]
        int DTHP([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short NumReg, [In, Out] ref short Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr), Out, In, Optional] ref string Value, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Returns a Flag rather than a primitive; WordDecode returns the same type.
        /// </summary>
        [DispId(0x600301BC)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        Flag HP_ReadIO([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Value defaults to "*" when omitted, while Root, key, Section and nameValue are required
        /// by-reference strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301C6)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string XML([In, MarshalAs(UnmanagedType.BStr)] string Registry, [MarshalAs(UnmanagedType.BStr), In, Out] ref string Root, [MarshalAs(UnmanagedType.BStr), In, Out] ref string key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Section, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("*"), Out, In] ref string Value);
        /// <summary>
        /// Buffer is an int by value; the float result has single precision.
        /// </summary>
        [DispId(0x600301D9)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        float BufferCount([In] int Buffer, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Pause has a C# default of 10, so CallFilter() sends 10; nothing comes back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301DB)]
        void CallFilter([In] int Pause = 10);
        /// <summary>
        /// Index is by value; Ind and Srv go both ways and Pwr is optional.
        /// </summary>
        [DispId(0x600301E6)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDaikinMode([In] short Index, [In, Out] ref short Ind, [In, Out] ref short Srv, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Value is a required by-reference string, so callers must pass a variable even when only
        /// reading.
        /// </summary>
        [DispId(0x600301F1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Same as HP_ReadConfiguration plus a required Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301F2)]
        void HP_WriteConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// DayWeek is by value; Master, Node, Ind and Srv come back by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301F3)]
        void HP_ReadChrono([In] short DayWeek, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Fifteen arguments: Master by value, then Node, Group, eight Hour shorts, DayWeek, Ind
        /// and Srv by reference, and a required Pwr. Each Hour must fit in -32768 to 32767.
        /// </summary>
        [DispId(0x600301F4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_WriteChrono([In] short Master, [In, Out] ref short Node, [In, Out] ref short Group, [In, Out] ref short Hour1, [In, Out] ref short Hour2, [In, Out] ref short Hour3, [In, Out] ref short Hour4, [In, Out] ref short Hour5, [In, Out] ref short Hour6, [In, Out] ref short Hour7, [In, Out] ref short Hour8, [In, Out] ref short DayWeek, [In, Out] ref short Ind, [In, Out] ref short Srv, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// IS_Slave is a by-reference bool between two short IO arguments; Pwr is required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301F5)]
        void ResetOneInputIO([In] short Num_Inp, [In, Out] ref short MasterIO, [In, Out] ref short SlaveIO, [In, Out] ref bool IS_Slave, [In, Out] ref short Ind, [In, Out] ref short Srv, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Mode is a byte by value, and Channel, Value, Delay1 and Delay2 are shorts by reference.
        /// Attended is an optional bool sent as false when omitted, and Pwr defaults to an empty
        /// string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030200)]
        void DMX_SetValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Value, [In, Out] ref short Delay1, [In, Out] ref short Delay2, [In, Out] ref short Ind, [In, Out] ref short Srv, [Out, Optional, In] ref bool Attended, [In, Out, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// Same four-argument shape as DMX_ReadDefaultValue.
        /// </summary>
        [DispId(0x60030201)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_ReadValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030202)]
        void DMX_ReadDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Value is a byte here, so 0 to 255, whereas DMX_SetValue takes a short Value; a short
        /// must be range-checked before it is passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030203)]
        void DMX_WriteDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref byte Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string Pwr);
        /// <summary>
        /// Ind is by value; Pwr defaults to an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030204)]
        void DMX_Reset([In] short Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr), Out, In, Optional] ref string Pwr);
        /// <summary>
        /// XC_Code is by value, and Data and Ind go both ways; Ind is an int here, not the short
        /// used by most members. ReadValue has the same shape.
        /// </summary>
        [DispId(0x6003020F)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [Out, DefaultParameterValue(""), Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030210)]
        void ReadValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr), Out, In, Optional] ref string Pwr);
        /// <summary>
        /// Takes an int by value and returns a Flag, like HP_ReadIO.
        /// </summary>
        [DispId(0x60030211)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        Flag WordDecode([In] int WordValue);
        /// <summary>
        /// Master defaults to 5 when omitted, while Pwr is optional with no default. Master comes
        /// first, so a positional call that supplies Pwr must also supply Master unless named
        /// arguments are used.
        /// </summary>
        [DispId(0x6003021C)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_Phone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [DefaultParameterValue((short)5), In, Optional, Out] ref short Master, [Out, Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// MasterHP is a bool here and in ReadGsmLog, but a short in CheckPhone, ReadPhone and
        /// DeleteAllPhone, so shared calling code must convert.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021D)]
        void DeleteGsmLog([In] int Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr), Out, Optional, In] ref string Pwr, [Optional, Out, In] ref bool MasterHP);
        /// <summary>
        /// NumLog defaults to 0xffff, which is 65535 and fits the int parameter; Pwr defaults to an
        /// empty string.
        /// </summary>
        [DispId(0x6003021E)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadGsmLog([In] int Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), Out, In, MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr, [Out, Optional, In] ref bool MasterHP, [In, Optional, Out, DefaultParameterValue((int)0xffff)] ref int NumLog);
        /// <summary>
        /// Ind is an int by reference, and MasterHP is a short defaulting to 0.
        /// </summary>
        [DispId(0x6003021F)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CheckPhone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref int Ind, [In, Out] ref short Srv, [DefaultParameterValue((short)0), Optional, In, Out] ref short MasterHP);
        /// <summary>
        /// Ind is an int by value; MasterHP defaults to 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030220)]
        void ReadPhone([In] int Ind, [In, Out] ref short Srv, [Optional, Out, In, DefaultParameterValue((short)0)] ref short MasterHP);
        /// <summary>
        /// Same shape as ReadPhone, with a different dispatch ID.
        /// </summary>
        [DispId(0x60030221)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteAllPhone([In] int Ind, [In, Out] ref short Srv, [Out, Optional, In, DefaultParameterValue((short)0)] ref short MasterHP);
        /// <summary>
        /// Only NameFile is required. MyMonth is a byte, so 0 to 255, while MyYear is a string;
        /// RootData is also optional.
        /// </summary>
        [DispId(0x60030222)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Log_Show([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [Optional, In, Out] ref byte MyMonth, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string MyYear, [Optional, Out, In, MarshalAs(UnmanagedType.BStr)] ref string RootData);
        /// <summary>
        /// Compared with Send_SMS it adds Ind before Srv, and Pwr is required.
        /// </summary>
        [DispId(0x6003022A)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Send_SMS_HP([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Takes an int by value and returns an int, with no by-reference arguments.
        /// </summary>
        [DispId(0x60030235)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int WordToInteger([In] int Valore);
        /// <summary>
        /// Same int-in, int-out shape as WordToInteger.
        /// </summary>
        [DispId(0x60030236)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int IntegertoWord([In] int Value);
        /// <summary>
        /// Compared with Enabled_Phone it adds TimeFrame before VAddress. Master defaults to 5 and
        /// Pwr to an empty string.
        /// </summary>
        [DispId(0x60030241)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_PhonePass([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref short TimeFrame, [In, Out] ref int VAddress, [In, Out] ref short Svr, [Out, In, Optional, DefaultParameterValue((short)5)] ref short Master, [Out, DefaultParameterValue(""), Optional, In, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// NBand is a short by value and Ind an int by reference; Pwr defaults to empty.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003024C)]
        void Read_Band([In] short NBand, [In, Out] ref int Ind, [In, Out] ref short Srv, [Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue(""), Out, In] ref string Pwr);
        /// <summary>
        /// Same parameter shape as Set_Fasce, with StartHour and StopHour as the strings.
        /// </summary>
        [DispId(0x6003024D)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Band([In] short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out] ref short Address, [In, Out] ref short Svr, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Master is by value; Line, Ballast and Value are shorts by reference, and Pwr defaults to
        /// empty.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030258)]
        void DALI_OnOff_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Same shape as DALI_OnOff_Ballast, with Group in place of Ballast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030259)]
        void DALI_OnOff_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// level and Fade are bytes, so each is limited to 0 to 255.
        /// </summary>
        [DispId(0x6003025A)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Same shape as DALI_Dimmer_Ballast, with Group in place of Ballast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025B)]
        void DALI_Dimmer_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr), Optional] ref string Pwr);
        /// <summary>
        /// SceneL1 and SceneL2 are System.Array references, so callers must pass array variables,
        /// and can receive different arrays back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025C)]
        void DALI_Go_To_Scene([In] short Master, [In, Out] ref Array SceneL1, [In, Out] ref Array SceneL2, [In, Out] ref short Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), Optional, In, MarshalAs(UnmanagedType.BStr), Out] ref string Pwr);
        /// <summary>
        /// Ind is by value and only Srv can change.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025D)]
        void HP_ReadStatusDALI([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// All five arguments are by reference, including Master, and the result is a BSTR. Cmd is
        /// an int here, while SendFillPacked takes a short Cmd, so passing one to the other needs a
        /// range check; 40000 would not fit.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030270)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FillPacket([In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref bool PacWrite, [In, Out] ref int Cmd, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string subCmd);
        /// <summary>
        /// Value is an int by reference; Pwr defaults to empty.
        /// </summary>
        [DispId(0x6003027B)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Master is by value; Zone, Ind and Srv go both ways.
        /// </summary>
        [DispId(0x6003027C)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Command is a short and Value an int, both by reference.
        /// </summary>
        [DispId(0x6003027D)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue(""), Out, In] ref string Pwr);
        /// <summary>
        /// Same as Set_Analog_AV without Value and Pwr.
        /// </summary>
        [DispId(0x6003027E)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Scenery is a by-reference short; Pwr defaults to empty.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027F)]
        void Set_Scenery_AV([In] short Master, [In, Out] ref short Scenery, [In, Out] ref short Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr), Out, In, Optional] ref string Pwr);
        /// <summary>
        /// IR_Command is a System.Array reference, so the caller must pass an array variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030280)]
        void IR_Command_AV([In] short Master, [In, Out] ref Array IR_Command, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, Out, In, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Master is by value; Pwr defaults to empty.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003028B)]
        void Reset_AV([In] short Master, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Pwr);
        /// <summary>
        /// Master and Node are by reference beside the int result, so one call can return three
        /// values.
        /// </summary>
        [DispId(0x6003029B)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int VirtualCpu_Address([In] short CPU_Address, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Srv);
        /// <summary>
        /// Value is by value yet optional with an empty default, so StandbySvr() sends an empty
        /// BSTR; Code is an optional reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003029E)]
        bool StandbySvr([Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue(""), In] string Value, [Optional, Out, In, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Ind is by value and only Srv can change.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302A9)]
        void Status([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Register is an int by value, while Bit, a byte, and Value, a bool, are by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302B9)]
        int WriteBit([In] int Register, [In, Out] ref byte Bit, [In, Out] ref bool Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, Out, In, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Unlike every other Pwr default in this interface, this one is a non-empty literal, so
        /// omitting Pwr sends that text rather than an empty string; pass Pwr explicitly when that
        /// matters. Cmd is a short here.
        /// </summary>
        [DispId(0x600302C7)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SendFillPacked([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out] ref short Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In, Out] ref bool SendWrite, [DefaultParameterValue("pippo"), In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Master is by value; Node, Ind and Srv go both ways, and Pwr defaults to empty.
        /// </summary>
        [DispId(0x600302D2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SendEnabled([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue(""), Optional] ref string Pwr);
        /// <summary>
        /// Attachment defaults to an empty string, but Pwr after it has no default, so supplying
        /// Pwr positionally also requires supplying Attachment.
        /// </summary>
        [DispId(0x600302E4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Service_Email([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Subject, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [DefaultParameterValue(""), In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string Attachment, [In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// NBand is by reference here, while Read_Band takes it by value.
        /// </summary>
        [DispId(0x600302EF)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, Out, In, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Start and stop times are split into four separate hour and minute strings, whereas
        /// Set_Band passes only StartHour and StopHour.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302F0)]
        void Set_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In, Out] ref short Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string Pwr);
    }
}
