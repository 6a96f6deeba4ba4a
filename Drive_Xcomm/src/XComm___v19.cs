/*
 * Declares the managed shape of a COM interface, identified by a fixed GUID, through which managed
 * code calls into an external COM component; the runtime supplies every member body and marshals
 * each argument across the COM boundary. Callers cast a COM object to this interface and then
 * invoke members directly; the interface holds no managed state of its own. Most members take one
 * in-only key, address or text argument followed by by-reference arguments, so results can come
 * back both as a return value and through the caller's variables. Strings cross as BSTRs, object
 * returns as VARIANTs, and arrays as SAFEARRAYs.
 */
namespace Drive_Xcomm
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Security;
    
    
    /// <summary>
    /// ComImport makes the runtime treat this interface as defined by COM, so a cast from a COM
    /// object to it performs a QueryInterface for the GUID on the next attribute and throws
    /// InvalidCastException if the object does not answer to it. No InterfaceType attribute is
    /// given, so the interface is treated as dual: its vtable slots follow the declaration order
    /// below, after the standard IDispatch slots. Reordering, inserting or removing members
    /// therefore shifts every later slot and sends calls to the wrong native method.
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("2A24E1AF-39C6-4147-8128-40E12E6E5FA5")]
    [TypeLibTypeAttribute(((short)(16)))]
    public interface XComm___v19
    {
        
        /// <summary>
        /// Exposed as a property rather than a method: the getter and setter share one DispId,
        /// which is how COM expresses a read/write property, and both accessors must keep that same
        /// id for late-bound callers to reach them.
        /// </summary>
        [DispIdAttribute(0x68030000)]
        bool DisabledServer
        {
            // InternalCall marks the accessor as having no managed body; the runtime routes the
            // call through the COM vtable, so the boolean crosses as a VARIANT_BOOL, the default
            // for bool in COM interface members.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(0x68030000)]
            get;
            // The setter's value is marked In only, so a change the component might make to it is
            // not copied back.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(0x68030000)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// NCard is passed in only, while Activity, VAddress and Svr are in/out by reference: the
        /// component may overwrite all three, so callers must pass variables and should read them
        /// after the call. Pwr and Delay are marked optional in the COM signature, so C# lets
        /// callers leave them out.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030006)]
        void Enabled_Card(
                    [InAttribute()] int NCard, 
                    [InAttribute()] [OutAttribute()] ref short Activity, 
                    [InAttribute()] [OutAttribute()] ref int VAddress, 
                    [InAttribute()] [OutAttribute()] ref short Svr, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref short Delay);
        
        /// <summary>
        /// VAddress is a 32-bit int here, whereas several other members take a 16-bit short
        /// address; values above 32767 fit this member but not those. Svr comes back through the
        /// reference.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030007)]
        void ReadCard(
                    [InAttribute()] int VAddress, 
                    [InAttribute()] [OutAttribute()] ref short Svr, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes no arguments and returns a bool marshaled as VARIANT_BOOL; the same shape is used
        /// by the member that follows, which differs only in its DispId and vtable slot.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030008)]
        bool ConnectSRV();
        
        /// <summary>
        /// Shares the no-argument, bool-returning shape of the previous member; calling the wrong
        /// one is not caught at compile time since only the name and slot differ.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030009)]
        bool ConnectWS();
        
        /// <summary>
        /// The destination number is in-only, but Msg, Srv and Pwr are all required by-reference
        /// arguments, so the message text itself may be rewritten by the component; callers that
        /// reuse Msg afterwards should expect that it may have changed.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003000F)]
        void Send_SMS(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string PhoneNumber, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Msg, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same four-argument shape as the previous sender: an in-only destination string followed
        /// by required by-reference Msg, Srv and Pwr, all of which may come back altered.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030010)]
        void Send_E_Mail(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Address, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Msg, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// A third sender with exactly the same parameter layout as the two above; only the DispId
        /// and vtable slot separate them, so keeping their declaration order matters for
        /// early-bound calls.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030011)]
        void Send_Fax(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string FaxNumber, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Msg, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// The return is declared as a VARIANT (UnmanagedType.Struct on an object), so the caller
        /// receives whatever variant type the component produces: an empty variant arrives as null
        /// and numbers or strings arrive boxed, so check the type before casting. Voice is an
        /// optional by-reference short.
        /// </summary>
        [DispIdAttribute(0x60030017)]
        [return: MarshalAsAttribute(UnmanagedType.Struct)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        object LocalVoice(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Msg, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref short Voice);
        
        /// <summary>
        /// Same shape as the previous voice member: an in-only message, an optional by-reference
        /// Voice, and a VARIANT result that must be type-checked before use.
        /// </summary>
        [DispIdAttribute(0x60030018)]
        [return: MarshalAsAttribute(UnmanagedType.Struct)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        object VoiceOnTheNet(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Msg, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref short Voice);
        
        /// <summary>
        /// IP is in-only, but Port is an int passed by reference and Msg is a required by-reference
        /// string, so both may be rewritten by the call; Srv is optional. The result is a VARIANT
        /// and may arrive as null when the component returns an empty variant.
        /// </summary>
        [DispIdAttribute(0x6003001F)]
        [return: MarshalAsAttribute(UnmanagedType.Struct)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        object WriteSocket(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string IP, 
                    [InAttribute()] [OutAttribute()] ref int Port, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Msg, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref short Srv);
        
        /// <summary>
        /// Sends one in-only BSTR and returns a BSTR; the returned string is produced by the
        /// component, so a null BSTR from the native side comes back as null rather than an empty
        /// string.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030026)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string SendPassword(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Pass);
        
        /// <summary>
        /// VAddress is a 16-bit short here, unlike the 32-bit VAddress taken by the card-reading
        /// members, so an int address must be narrowed explicitly before calling and anything above
        /// 32767 does not fit.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003002D)]
        void ReadNumTransAux(
                    [InAttribute()] short VAddress, 
                    [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Unlike most members, Srv is a 32-bit int by reference here, so a short variable cannot
        /// be passed; callers must declare an int for it.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003002E)]
        void ReadLogCard(
                    [InAttribute()] int VAddress, 
                    [InAttribute()] [OutAttribute()] ref int Srv);
        
        /// <summary>
        /// Srv is again an int by reference and Pwr is required rather than optional, so every call
        /// must supply a string variable for it.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003002F)]
        void DeleteAllMemoryAux(
                    [InAttribute()] int VAddress, 
                    [InAttribute()] [OutAttribute()] ref int Srv, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Returns a 16-bit value with no arguments; the companion member that follows has the
        /// identical shape, so their slots must not be swapped.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030037)]
        short MaxSrv();
        
        /// <summary>
        /// Same argument-free, short-returning shape as the previous member.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030038)]
        short MaxPlc();
        
        /// <summary>
        /// Ind is passed in and Srv comes back by reference, while the main result is a 32-bit int
        /// return value.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030039)]
        int PlcType(
                    [InAttribute()] short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Address is a BSTR passed in; Ind and Srv are required by-reference shorts, and ShortDt,
        /// Value and Code are optional by-reference values. ShortDt crosses as a VARIANT_BOOL. The
        /// int return carries the main result, while Value and Code may also be filled in by the
        /// component.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003003A)]
        int DT(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Address, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref bool ShortDt, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address is an in-only short here, unlike the string addresses used by the neighbouring
        /// data members; the main result is a BSTR return, and Value and Code are optional in/out
        /// strings the component may overwrite.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003003B)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string WK0(
                    [InAttribute()] short Address, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Takes a string address and returns a bool; Ind and Srv are required by-reference shorts.
        /// The next member shares this exact shape.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003003E)]
        bool PLC_IN(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Address, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Same shape as the previous member: string address in, Ind and Srv by reference, bool
        /// result.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003003F)]
        bool PLC_OUT(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Address, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// The bool return sits alongside optional by-reference Value and Code strings, so a caller
        /// wanting text back must pass variables for them rather than omit them.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030042)]
        bool WR(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Address, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Same parameter layout as the previous member but with an int return instead of a bool.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030043)]
        int SV(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Address, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// A reduced form of the previous member: string address, Ind and Srv by reference, int
        /// result, with no Value or Code.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030044)]
        int EV(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Address, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Unlike the similarly named member earlier, this one takes no Ind or Srv; only the short
        /// address goes in, with optional Value and Code strings by reference and a BSTR result.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030045)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string WK1(
                    [InAttribute()] short Address, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// String address in, Ind and Srv by reference, bool result; it matches the shape of the
        /// earlier input/output members.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030046)]
        bool MX(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Address, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Extends the previous shape with optional by-reference Value and Code strings; the bool
        /// result is returned as a VARIANT_BOOL.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030047)]
        bool MY(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Address, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// The address is an in-only short here rather than a string, followed by the usual
        /// by-reference Ind and Srv and a bool result.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030048)]
        bool IH(
                    [InAttribute()] short Address, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Short address in, Ind and Srv by reference, optional Value and Code strings, bool
        /// result; it pairs with the previous short-addressed member the way the string-addressed
        /// pairs above do.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030049)]
        bool OH(
                    [InAttribute()] short Address, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Same layout as the other string-addressed members that return bool and take optional
        /// Value and Code.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003004C)]
        bool WL(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Address, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Parameter layout is identical to the earlier member with the ShortDt flag: string
        /// address, Ind and Srv, optional ShortDt as VARIANT_BOOL, optional Value and Code, and an
        /// int result.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003004D)]
        int LDT(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Address, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref bool ShortDt, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Takes a short index rather than an address; Srv comes back by reference, Value and Code
        /// are optional by-reference strings, and the bool return reports the outcome.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003004E)]
        bool K0(
                    [InAttribute()] short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Like the previous member but without Srv, so only the index goes in and only the
        /// optional Value and Code can come back besides the bool result.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003004F)]
        bool K1(
                    [InAttribute()] short Ind, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Point is an in-only string; the BSTR return carries the result and optional Value and
        /// Code strings may also be filled in.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003005F)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string DataPoint(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Point, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// One in-only message string and a BSTR result; no Srv argument is taken.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003006F)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string Send_Log(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Msg);
        
        /// <summary>
        /// Argument-free and returns a short, matching the other count-style members that precede
        /// the indexed accessors.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030077)]
        short MaxEny();
        
        /// <summary>
        /// Ind is passed in and Srv returned by reference; the data itself comes back as a BSTR
        /// return value.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030080)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string EnergyData(
                    [InAttribute()] short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Value is an in-only string here, while Ind and Srv are by reference and Code is
        /// optional; the BSTR return carries the result.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030081)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string AuxEnergy(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Value, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Converts one short into another short, with Srv by reference; the input and output are
        /// both 16-bit, so no widening happens across the call.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030082)]
        short CPU_Address(
                    [InAttribute()] short Address, 
                    [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Num_card goes in as a string; level, Data and Ora are required by-reference strings and
        /// XData1 and XData2 are optional, so every call must provide three string variables. The
        /// short return is separate from those outputs.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003008A)]
        short Local_card(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Num_card, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string level, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Data, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Ora, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string XData1, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string XData2);
        
        /// <summary>
        /// Num_Fascia is in-only; Inizio and Fine are required by-reference strings, Address and
        /// Svr required by-reference shorts, and Pwr optional. The later band setter has exactly
        /// this layout.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003008B)]
        void Set_Fasce(
                    [InAttribute()] short Num_Fascia, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Inizio, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Fine, 
                    [InAttribute()] [OutAttribute()] ref short Address, 
                    [InAttribute()] [OutAttribute()] ref short Svr, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Code is an in-only int; Srv comes back by reference and Data is an optional by-reference
        /// string.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030093)]
        void Busy(
                    [InAttribute()] int Code, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Data);
        
        /// <summary>
        /// NameFile is in-only here, whereas the next member takes its NameFile by reference and
        /// may rewrite it.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030094)]
        void FrameCapture(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string NameFile, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref short Srv);
        
        /// <summary>
        /// TimeRecorder is an in-only short; NameFile is a required by-reference string, so the
        /// component may replace the file name; Srv is optional.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030095)]
        void VideoCapture(
                    [InAttribute()] short TimeRecorder, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string NameFile, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref short Srv);
        
        /// <summary>
        /// A short Value goes in and an optional Srv may come back; the next member has the same
        /// layout.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030096)]
        void SetUpperLimit(
                    [InAttribute()] short Value, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref short Srv);
        
        /// <summary>
        /// Same layout as the upper-limit setter: short Value in, optional Srv by reference.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030097)]
        void SetLowerLimit(
                    [InAttribute()] short Value, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref short Srv);
        
        /// <summary>
        /// Destination is an in-only int; NameFile is a required by-reference string and Srv is
        /// optional.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030098)]
        void MyVideo(
                    [InAttribute()] int Destination, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string NameFile, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref short Srv);
        
        /// <summary>
        /// Maps a short input to a 32-bit int result, so the result range is wider than the input;
        /// Srv returns by reference.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003009E)]
        int VirtualAddress(
                    [InAttribute()] short CPU_Address, 
                    [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Returns a 4-byte float rather than an integer; Process is an in-only int and Srv comes
        /// back by reference.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300A3)]
        float TaskTime(
                    [InAttribute()] int Process, 
                    [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// A single in-only command string in and a BSTR result out; there is no status argument,
        /// so any outcome must be read from the returned text.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300A4)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string SysCnf(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Command);
        
        /// <summary>
        /// Short address in, Ind and Srv by reference, BSTR result.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300B1)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string MSV(
                    [InAttribute()] short Address, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Adds optional by-reference Value and Code to the previous member's shape, still
        /// returning a BSTR.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300B2)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string MEV(
                    [InAttribute()] short Address, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Ind is in-only, Srv by reference, and Pwr is a required by-reference string.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300BA)]
        void ResetInput(
                    [InAttribute()] short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Only ValueLed is in-only; ValueBuzzer, Ind, Srv and the required Pwr are all by
        /// reference, so the buzzer value may be overwritten too.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300C2)]
        void SetLedPRX(
                    [InAttribute()] short ValueLed, 
                    [InAttribute()] [OutAttribute()] ref short ValueBuzzer, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Num_Inp is in-only; Ind, Srv and a required Pwr are by reference.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300CA)]
        void ResetOneInput(
                    [InAttribute()] short Num_Inp, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Value goes in as a string; TimeOFF, Ind and Srv are required by-reference shorts and Pwr
        /// is optional. The next member has the same layout.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300D2)]
        void WriteDSPBuzzer(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Value, 
                    [InAttribute()] [OutAttribute()] ref short TimeOFF, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same layout as the buzzer writer: string Value in, TimeOFF, Ind and Srv by reference,
        /// optional Pwr.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300D3)]
        void WriteDSPBackLight(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Value, 
                    [InAttribute()] [OutAttribute()] ref short TimeOFF, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Only Msg is in-only; the line number and the six mode and time shorts, plus Ind and Srv,
        /// are all required by-reference values, so callers need a variable for each and may see
        /// any of them changed on return.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300D4)]
        void DSPWriteMsg(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Msg, 
                    [InAttribute()] [OutAttribute()] ref short Num_Line, 
                    [InAttribute()] [OutAttribute()] ref short LineMode, 
                    [InAttribute()] [OutAttribute()] ref short BuzzMode, 
                    [InAttribute()] [OutAttribute()] ref short BuzzTime, 
                    [InAttribute()] [OutAttribute()] ref short LedMode, 
                    [InAttribute()] [OutAttribute()] ref short LedTime, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// MsgL1 is in-only but MsgL2 and MsgL3 are by reference, so the first line is passed
        /// differently from the others; the mode and time shorts follow as in the single-message
        /// writer.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300D5)]
        void DSPWrite3Msg(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string MsgL1, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string MsgL2, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string MsgL3, 
                    [InAttribute()] [OutAttribute()] ref short LineMode, 
                    [InAttribute()] [OutAttribute()] ref short BuzzMode, 
                    [InAttribute()] [OutAttribute()] ref short BuzzTime, 
                    [InAttribute()] [OutAttribute()] ref short LedMode, 
                    [InAttribute()] [OutAttribute()] ref short LedTime, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same pattern as the three-line writer with a fourth by-reference line: only MsgL1 is
        /// in-only, and every other string and short may come back altered.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300D6)]
        void DSPWrite4Msg(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string MsgL1, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string MsgL2, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string MsgL3, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string MsgL4, 
                    [InAttribute()] [OutAttribute()] ref short LineMode, 
                    [InAttribute()] [OutAttribute()] ref short BuzzMode, 
                    [InAttribute()] [OutAttribute()] ref short BuzzTime, 
                    [InAttribute()] [OutAttribute()] ref short LedMode, 
                    [InAttribute()] [OutAttribute()] ref short LedTime, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is in-only, Srv by reference, Pwr optional.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300D7)]
        void ReadDisplay(
                    [InAttribute()] short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Button is in-only; Ind and Srv are by reference and Pwr is optional.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300DF)]
        void ResetButtonDSP(
                    [InAttribute()] short Button, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Command is in-only, Value is an optional by-reference string, and the result is a BSTR;
        /// the next member has the same shape.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300F0)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string SysCnfAux(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Command, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Same shape as the previous configuration member: command in, optional Value by
        /// reference, BSTR result.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300F1)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string SysCnfPlc(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Command, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Takes one in-only string and returns nothing, so the call gives no status back to the
        /// caller.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300F2)]
        void ProcessName(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Name);
        
        /// <summary>
        /// WordOut is a required by-reference string, so the value written may also be rewritten by
        /// the component; Ind and Srv are by reference and Pwr is optional.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300FA)]
        void SetAllOutput(
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string WordOut, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Code is an in-only int; Ind and Srv are by reference and both Value and Pwr are optional
        /// strings.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300FB)]
        void SubCode(
                    [InAttribute()] int Code, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Value is an in-only short here; Ind and Srv by reference, Pwr optional.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600300FC)]
        void ReadLogCassaforte(
                    [InAttribute()] short Value, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// CodeImp is the only in-only argument; CardNum, level, FlagControl, DateScad, HourScad
        /// and Timeframes are all required by reference, and Data1 and Data2 are optional ints. The
        /// BSTR return is separate from these outputs.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030112)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string WriteCard(
                    [InAttribute()] int CodeImp, 
                    [InAttribute()] [OutAttribute()] ref int CardNum, 
                    [InAttribute()] [OutAttribute()] ref short level, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string FlagControl, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string DateScad, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string HourScad, 
                    [InAttribute()] [OutAttribute()] ref short Timeframes, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref int Data1, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref int Data2);
        
        /// <summary>
        /// CodeA is in-only; LivA, Ind and Srv are required by reference, and after the optional
        /// Pwr come two more optional values, CodeB as int and LivB as short, so supplying CodeB
        /// positionally also requires supplying Pwr.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003011B)]
        void WriteValidCode(
                    [InAttribute()] int CodeA, 
                    [InAttribute()] [OutAttribute()] ref short LivA, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref int CodeB, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref short LivB);
        
        /// <summary>
        /// Address is in-only; value1, value2, Ind and Srv are required by reference, while Code
        /// and value3 through Value8 are optional strings. The BSTR return is separate, and any of
        /// the supplied strings may come back altered.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030126)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string MDT(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Address, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string value1, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string value2, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Code, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string value3, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Value4, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Value5, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Value6, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Value7, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Value8);
        
        /// <summary>
        /// Value is an in-only int here; Ind and Srv are by reference and Pwr is optional.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003012F)]
        void SetOutPrx(
                    [InAttribute()] int Value, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same layout as the other string-addressed writers that return bool with optional Value
        /// and Code.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003013E)]
        bool WY(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Address, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Converts one in-only string into a single byte result; no status argument is available,
        /// so a failure can only show through the returned value or an exception.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030147)]
        byte ByteDecode(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string CodeByte);
        
        /// <summary>
        /// Value goes in as a string; Ind and Srv by reference, Pwr optional.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030150)]
        void CommandScene(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Value, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind in, Srv by reference; no value is returned, so results, if any, come only through
        /// Srv.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030151)]
        void ReadDimmer(
                    [InAttribute()] short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Register is in-only but Value is by reference, so the value being written may be changed
        /// by the call; Ind and Srv are by reference and Pwr is optional.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030152)]
        void WriteDimmer(
                    [InAttribute()] short Register, 
                    [InAttribute()] [OutAttribute()] ref short Value, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// No arguments and no result; the next member has the same empty shape and differs only by
        /// its slot and DispId.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003015B)]
        void StartServer();
        
        /// <summary>
        /// Same argument-free, void shape as the previous member.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003015C)]
        void StartWorkstation();
        
        /// <summary>
        /// myName is in-only and ISActive comes back by reference as a VARIANT_BOOL, separate from
        /// the int return.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003015D)]
        int SerchApp(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string myName, 
                    [InAttribute()] [OutAttribute()] ref bool ISActive);
        
        /// <summary>
        /// lForm is passed by reference as an IDispatch pointer, so a managed object given here is
        /// exposed to COM through its IDispatch interface, and the component may replace the
        /// reference.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030177)]
        void LockMouse(
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.IDispatch)] ref object lForm);
        
        /// <summary>
        /// Takes nothing and returns nothing; it pairs with the previous member by name only, and
        /// no ordering between them is enforced here.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030178)]
        void UnlockMouse();
        
        /// <summary>
        /// Flag is an in-only short; Srv comes back by reference, Value is an optional string, and
        /// the bool result is returned as VARIANT_BOOL.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030189)]
        bool Ext_Process_Flag(
                    [InAttribute()] short Flag, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// String Value in, Ind and Srv by reference, optional Pwr; the next member has the same
        /// layout with Code as its first argument.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030192)]
        void WriteEnabledCnfDSP(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Value, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same layout as the previous member: string in, Ind and Srv by reference, optional Pwr.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030193)]
        void WriteDSPSetting(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Code, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Cmd is in-only; Id and Srv are required by-reference shorts and Value is an optional
        /// by-reference string.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003019C)]
        void MultimediaPlayer(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Cmd, 
                    [InAttribute()] [OutAttribute()] ref short Id, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// key is an in-only short; name1, name2, nameValue and Value are required by-reference
        /// strings, so callers must supply four variables, and the BSTR return is separate from
        /// them.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003019E)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string IntSyswin(
                    [InAttribute()] short key, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string name1, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string name2, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string nameValue, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Ind in, Srv by reference, BSTR result; the two following members have exactly this
        /// shape.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301A8)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string CounterIn1(
                    [InAttribute()] short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Same shape as the previous counter member.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301A9)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string CounterIn2(
                    [InAttribute()] short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Same shape as the two counter members above.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301AA)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string CounterIn3(
                    [InAttribute()] short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Ind in and Srv by reference, with no returned value.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301AB)]
        void ReadCounter(
                    [InAttribute()] short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Argument-free and returns a BSTR produced by the component.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301AC)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string ObjVersion();
        
        /// <summary>
        /// Value carries DefaultParameterValue "", so C# passes an empty string when the caller
        /// omits it; Code is optional without a default. Address is in-only while NumReg, Ind and
        /// Srv are required by reference, and the int return is separate.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301BB)]
        int DTHP(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Address, 
                    [InAttribute()] [OutAttribute()] ref short NumReg, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute("")] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Returns a Flag instance, marshaled according to how Flag itself is declared; Address is
        /// an in-only short and Ind and Srv come back by reference.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301BC)]
        Flag HP_ReadIO(
                    [InAttribute()] short Address, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Registry is in-only; Root, key, Section and nameValue are required by-reference strings,
        /// and Value is optional with a default of "*", which C# passes when the argument is
        /// omitted.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301C6)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string XML(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Registry, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Root, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string key, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Section, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string nameValue, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute("*"), MarshalAsAttribute(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Buffer is an in-only int; Ind and Srv are by reference and the result is a 4-byte float.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301D9)]
        float BufferCount(
                    [InAttribute()] int Buffer, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Pause has a C# default of 10, so calling with no argument passes 10 to the component.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301DB)]
        void CallFilter(
                    [InAttribute()] int Pause = 10);
        
        /// <summary>
        /// Index is in-only; Ind and Srv are by reference and Pwr is optional.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301E6)]
        void ReadDaikinMode(
                    [InAttribute()] short Index, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Command is an in-only int; Value is a required by-reference string and Ind and Srv are
        /// by reference.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301F1)]
        void HP_ReadConfiguration(
                    [InAttribute()] int Command, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Same as the configuration reader but with a required by-reference Pwr added at the end,
        /// so every write call must pass a string variable for it.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301F2)]
        void HP_WriteConfiguration(
                    [InAttribute()] int Command, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Value, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// DayWeek is in-only; Master, Node, Ind and Srv are required by-reference shorts.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301F3)]
        void HP_ReadChrono(
                    [InAttribute()] short DayWeek, 
                    [InAttribute()] [OutAttribute()] ref short Master, 
                    [InAttribute()] [OutAttribute()] ref short Node, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Master is in-only; Node, Group, the eight hour values, DayWeek, Ind and Srv are all
        /// required by-reference shorts and Pwr is a required string, so a caller needs fourteen
        /// short variables and one string per call.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301F4)]
        void HP_WriteChrono(
                    [InAttribute()] short Master, 
                    [InAttribute()] [OutAttribute()] ref short Node, 
                    [InAttribute()] [OutAttribute()] ref short Group, 
                    [InAttribute()] [OutAttribute()] ref short Hour1, 
                    [InAttribute()] [OutAttribute()] ref short Hour2, 
                    [InAttribute()] [OutAttribute()] ref short Hour3, 
                    [InAttribute()] [OutAttribute()] ref short Hour4, 
                    [InAttribute()] [OutAttribute()] ref short Hour5, 
                    [InAttribute()] [OutAttribute()] ref short Hour6, 
                    [InAttribute()] [OutAttribute()] ref short Hour7, 
                    [InAttribute()] [OutAttribute()] ref short Hour8, 
                    [InAttribute()] [OutAttribute()] ref short DayWeek, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Num_Inp is in-only; MasterIO and SlaveIO are by-reference shorts, IS_Slave a
        /// by-reference VARIANT_BOOL, and Ind, Srv and Pwr follow as required by-reference values.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600301F5)]
        void ResetOneInputIO(
                    [InAttribute()] short Num_Inp, 
                    [InAttribute()] [OutAttribute()] ref short MasterIO, 
                    [InAttribute()] [OutAttribute()] ref short SlaveIO, 
                    [InAttribute()] [OutAttribute()] ref bool IS_Slave, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Mode is an in-only byte; Channel, Value, Delay1, Delay2, Ind and Srv are required
        /// by-reference shorts, Attended is an optional VARIANT_BOOL, and Pwr defaults to "" when
        /// omitted.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030200)]
        void DMX_SetValue(
                    [InAttribute()] byte Mode, 
                    [InAttribute()] [OutAttribute()] ref short Channel, 
                    [InAttribute()] [OutAttribute()] ref short Value, 
                    [InAttribute()] [OutAttribute()] ref short Delay1, 
                    [InAttribute()] [OutAttribute()] ref short Delay2, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref bool Attended, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute(""), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Byte Mode in; Channel, Ind and Srv by reference; no return value. The next member has
        /// this exact shape.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030201)]
        void DMX_ReadValue(
                    [InAttribute()] byte Mode, 
                    [InAttribute()] [OutAttribute()] ref short Channel, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Same shape as the previous reader: byte Mode in, Channel, Ind and Srv by reference.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030202)]
        void DMX_ReadDefaultValue(
                    [InAttribute()] byte Mode, 
                    [InAttribute()] [OutAttribute()] ref short Channel, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Value is a by-reference byte here, unlike the short Value taken by the set-value member
        /// above, so values above 255 cannot be passed; Pwr defaults to "".
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030203)]
        void DMX_WriteDefaultValue(
                    [InAttribute()] byte Mode, 
                    [InAttribute()] [OutAttribute()] ref short Channel, 
                    [InAttribute()] [OutAttribute()] ref byte Value, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute(""), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind in, Srv by reference, and Pwr defaults to "" when omitted.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030204)]
        void DMX_Reset(
                    [InAttribute()] short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute(""), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is a 32-bit int here rather than the short used by most members; Data is a required
        /// by-reference string and Pwr defaults to "". The next member has the same shape.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003020F)]
        void WriteValue(
                    [InAttribute()] int XC_Code, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Data, 
                    [InAttribute()] [OutAttribute()] ref int Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute(""), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same shape as the value writer: int code in, Data, Ind and Srv by reference, Pwr
        /// defaulting to "".
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030210)]
        void ReadValue(
                    [InAttribute()] int XC_Code, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Data, 
                    [InAttribute()] [OutAttribute()] ref int Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute(""), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes one in-only int and returns a Flag instance, the same return type as the earlier
        /// I/O reader.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030211)]
        Flag WordDecode(
                    [InAttribute()] int WordValue);
        
        /// <summary>
        /// Master carries a default of 5, which C# passes when the caller omits it; NPhone is
        /// in-only and Activity, VAddress and Svr are required by reference, with VAddress a 32-bit
        /// int.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003021C)]
        void Enabled_Phone(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string NPhone, 
                    [InAttribute()] [OutAttribute()] ref short Activity, 
                    [InAttribute()] [OutAttribute()] ref int VAddress, 
                    [InAttribute()] [OutAttribute()] ref short Svr, 
                    [InAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute(((short)(5))), OutAttribute()] ref short Master, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is an in-only int; Pwr defaults to "" and MasterHP is an optional VARIANT_BOOL here,
        /// whereas the phone members below take MasterHP as a short.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003021D)]
        void DeleteGsmLog(
                    [InAttribute()] int Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute(""), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref bool MasterHP);
        
        /// <summary>
        /// Same first four arguments as the log-deleting member, plus NumLog, an optional int that
        /// defaults to 65535 when omitted.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003021E)]
        void ReadGsmLog(
                    [InAttribute()] int Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute(""), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref bool MasterHP, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute(((int)(65535)))] ref int NumLog);
        
        /// <summary>
        /// MasterHP is an optional short defaulting to 0, unlike the bool MasterHP of the log
        /// members, so the two cannot share one variable; Ind is an int by reference.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003021F)]
        void CheckPhone(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string NPhone, 
                    [InAttribute()] [OutAttribute()] ref int Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// Int Ind in, Srv by reference, MasterHP an optional short defaulting to 0; the next
        /// member has the same shape.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030220)]
        void ReadPhone(
                    [InAttribute()] int Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// Same shape as the phone reader: int Ind in, Srv by reference, MasterHP defaulting to 0.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030221)]
        void DeleteAllPhone(
                    [InAttribute()] int Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// NameFile is in-only; MyMonth is an optional by-reference byte and MyYear and RootData
        /// optional strings, so the year crosses as text while the month crosses as a number.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030222)]
        void Log_Show(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string NameFile, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute()] ref byte MyMonth, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string MyYear, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string RootData);
        
        /// <summary>
        /// Compared with the plain SMS sender it adds a by-reference Ind between Msg and Srv, so
        /// arguments cannot be passed positionally in the same order to both.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003022A)]
        void Send_SMS_HP(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string PhoneNumber, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Msg, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// One in-only int in and an int out; the next member takes and returns the same types in
        /// the other naming direction.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030235)]
        int WordToInteger(
                    [InAttribute()] int Valore);
        
        /// <summary>
        /// Same int-to-int shape as the previous member.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030236)]
        int IntegertoWord(
                    [InAttribute()] int Value);
        
        /// <summary>
        /// Adds a by-reference TimeFrame short between Activity and VAddress compared with the
        /// earlier phone-enabling member; Master again defaults to 5 when omitted and Pwr is
        /// optional.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030241)]
        void Enabled_PhonePass(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string NPhone, 
                    [InAttribute()] [OutAttribute()] ref short Activity, 
                    [InAttribute()] [OutAttribute()] ref short TimeFrame, 
                    [InAttribute()] [OutAttribute()] ref int VAddress, 
                    [InAttribute()] [OutAttribute()] ref short Svr, 
                    [InAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute(((short)(5))), OutAttribute()] ref short Master, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// NBand is in-only; Ind is an int by reference here, Srv a short, and Pwr defaults to "".
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003024C)]
        void Read_Band(
                    [InAttribute()] short NBand, 
                    [InAttribute()] [OutAttribute()] ref int Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute(""), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same layout as the earlier setter taking a band number, two strings, Address, Svr and
        /// optional Pwr; StartHour and StopHour are required by-reference strings.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003024D)]
        void Set_Band(
                    [InAttribute()] short NBand, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string StartHour, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string StopHour, 
                    [InAttribute()] [OutAttribute()] ref short Address, 
                    [InAttribute()] [OutAttribute()] ref short Svr, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master is in-only; Line, Ballast, Value, Ind and Srv are required by-reference shorts
        /// and Pwr defaults to "". The next member swaps Ballast for Group with otherwise the same
        /// layout.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030258)]
        void DALI_OnOff_Ballast(
                    [InAttribute()] short Master, 
                    [InAttribute()] [OutAttribute()] ref short Line, 
                    [InAttribute()] [OutAttribute()] ref short Ballast, 
                    [InAttribute()] [OutAttribute()] ref short Value, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute(""), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same layout as the previous member with Group in place of Ballast.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030259)]
        void DALI_OnOff_Group(
                    [InAttribute()] short Master, 
                    [InAttribute()] [OutAttribute()] ref short Line, 
                    [InAttribute()] [OutAttribute()] ref short Group, 
                    [InAttribute()] [OutAttribute()] ref short Value, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute(""), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// level and Fade are by-reference bytes, so values above 255 cannot be passed; Master is
        /// in-only and Pwr defaults to "".
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003025A)]
        void DALI_Dimmer_Ballast(
                    [InAttribute()] short Master, 
                    [InAttribute()] [OutAttribute()] ref short Line, 
                    [InAttribute()] [OutAttribute()] ref short Ballast, 
                    [InAttribute()] [OutAttribute()] ref byte level, 
                    [InAttribute()] [OutAttribute()] ref byte Fade, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute(""), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same layout as the previous dimmer member with Group in place of Ballast; level and Fade
        /// remain bytes.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003025B)]
        void DALI_Dimmer_Group(
                    [InAttribute()] short Master, 
                    [InAttribute()] [OutAttribute()] ref short Line, 
                    [InAttribute()] [OutAttribute()] ref short Group, 
                    [InAttribute()] [OutAttribute()] ref byte level, 
                    [InAttribute()] [OutAttribute()] ref byte Fade, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute(""), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// SceneL1 and SceneL2 are passed by reference as System.Array, which marshals as
        /// SAFEARRAY; the component may hand back different arrays, so read them again after the
        /// call rather than keeping the earlier references.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003025C)]
        void DALI_Go_To_Scene(
                    [InAttribute()] short Master, 
                    [InAttribute()] [OutAttribute()] ref System.Array SceneL1, 
                    [InAttribute()] [OutAttribute()] ref System.Array SceneL2, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute(""), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind in, Srv by reference, no return value.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003025D)]
        void HP_ReadStatusDALI(
                    [InAttribute()] short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Every argument here is by reference, including PacWrite as a VARIANT_BOOL and Cmd as a
        /// 32-bit int, and the BSTR return is separate; note Cmd is a short in the packet sender
        /// further down.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030270)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string FillPacket(
                    [InAttribute()] [OutAttribute()] ref short Master, 
                    [InAttribute()] [OutAttribute()] ref short Node, 
                    [InAttribute()] [OutAttribute()] ref bool PacWrite, 
                    [InAttribute()] [OutAttribute()] ref int Cmd, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string subCmd);
        
        /// <summary>
        /// Master is in-only; Zone, Ind and Srv are by-reference shorts, Value a by-reference int,
        /// and Pwr defaults to "".
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003027B)]
        void Set_Digital_AV(
                    [InAttribute()] short Master, 
                    [InAttribute()] [OutAttribute()] ref short Zone, 
                    [InAttribute()] [OutAttribute()] ref int Value, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute(""), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master in; Zone, Ind and Srv by reference; no return value.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003027C)]
        void Read_Digital_AV(
                    [InAttribute()] short Master, 
                    [InAttribute()] [OutAttribute()] ref short Zone, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Adds a by-reference Command short before the int Value compared with the digital setter;
        /// Pwr defaults to "".
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003027D)]
        void Set_Analog_AV(
                    [InAttribute()] short Master, 
                    [InAttribute()] [OutAttribute()] ref short Zone, 
                    [InAttribute()] [OutAttribute()] ref short Command, 
                    [InAttribute()] [OutAttribute()] ref int Value, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute(""), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master in; Zone, Command, Ind and Srv by reference.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003027E)]
        void Read_Analog_AV(
                    [InAttribute()] short Master, 
                    [InAttribute()] [OutAttribute()] ref short Zone, 
                    [InAttribute()] [OutAttribute()] ref short Command, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Master in; Scenery, Ind and Srv by reference; Pwr defaults to "".
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003027F)]
        void Set_Scenery_AV(
                    [InAttribute()] short Master, 
                    [InAttribute()] [OutAttribute()] ref short Scenery, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute(""), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// IR_Command is a by-reference System.Array marshaled as SAFEARRAY, so the component may
        /// replace it; Pwr defaults to "".
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x60030280)]
        void IR_Command_AV(
                    [InAttribute()] short Master, 
                    [InAttribute()] [OutAttribute()] ref System.Array IR_Command, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute(""), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master in; Ind and Srv by reference; Pwr defaults to "".
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003028B)]
        void Reset_AV(
                    [InAttribute()] short Master, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute(""), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes a short CPU_Address and returns an int, like the earlier address mapper, but also
        /// returns Master and Node by reference.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003029B)]
        int VirtualCpu_Address(
                    [InAttribute()] short CPU_Address, 
                    [InAttribute()] [OutAttribute()] ref short Master, 
                    [InAttribute()] [OutAttribute()] ref short Node, 
                    [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Value is an in-only, non-reference string with a default of "", so it can be omitted and
        /// is never copied back; Code is an optional by-reference string and the result is a
        /// VARIANT_BOOL.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x6003029E)]
        bool StandbySvr(
                    [InAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute(""), MarshalAsAttribute(UnmanagedType.BStr)] string Value, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Ind in, Srv by reference, no returned value.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600302A9)]
        void Status(
                    [InAttribute()] short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv);
        
        /// <summary>
        /// Register is an in-only int; Bit is a by-reference byte and Value a by-reference
        /// VARIANT_BOOL, so the bit and its value may both be rewritten; Code is optional and the
        /// int return is separate.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600302B9)]
        int WriteBit(
                    [InAttribute()] int Register, 
                    [InAttribute()] [OutAttribute()] ref byte Bit, 
                    [InAttribute()] [OutAttribute()] ref bool Value, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Cmd is a short here, unlike the int Cmd of the packet builder above, so a value from one
        /// needs an explicit narrowing before passing it here; SendWrite is a by-reference
        /// VARIANT_BOOL and Pwr has a non-empty literal default.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600302C7)]
        void SendFillPacked(
                    [InAttribute()] short Master, 
                    [InAttribute()] [OutAttribute()] ref short Node, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] ref short Cmd, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string subCmd, 
                    [InAttribute()] [OutAttribute()] ref bool SendWrite, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute("pippo"), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master in; Node, Ind and Srv by reference; Pwr defaults to "".
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600302D2)]
        void SendEnabled(
                    [InAttribute()] short Master, 
                    [InAttribute()] [OutAttribute()] ref short Node, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute(""), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Address is in-only; Subject and Msg are required by-reference strings, Attachment
        /// defaults to "" and Pwr is optional without a default, so supplying Pwr positionally also
        /// means supplying Attachment.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600302E4)]
        void Service_Email(
                    [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Address, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Subject, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string Msg, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute(""), MarshalAsAttribute(UnmanagedType.BStr)] ref string Attachment, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master in; NBand, Ind and Srv by reference; Pwr defaults to "".
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600302EF)]
        void Read_BandPhonePass(
                    [InAttribute()] short Master, 
                    [InAttribute()] [OutAttribute()] ref short NBand, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute(""), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Unlike the band setter above, hours and minutes go as four separate required
        /// by-reference strings, and NBand is by reference rather than in-only; Pwr defaults to "".
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(0x600302F0)]
        void Set_BandPhonePass(
                    [InAttribute()] short Master, 
                    [InAttribute()] [OutAttribute()] ref short NBand, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string StartHour, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string StartMinute, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string StopHour, 
                    [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string StopMinute, 
                    [InAttribute()] [OutAttribute()] ref short Ind, 
                    [InAttribute()] [OutAttribute()] ref short Srv, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute(), DefaultParameterValueAttribute(""), MarshalAsAttribute(UnmanagedType.BStr)] ref string Pwr);
    }
}
