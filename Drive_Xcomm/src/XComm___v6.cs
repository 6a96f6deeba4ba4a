#pragma warning disable CS1591

namespace Drive_Xcomm
{
    using System;

    /// <summary>
    /// FHidden only marks the interface as hidden in type library browsers and doesn't change how
    /// calls run. The Guid is the interface ID the runtime sends to QueryInterface when an object
    /// is cast to this type; if the server doesn't recognise it, the cast throws
    /// InvalidCastException. ComImport declares the interface as defined by COM, and with no
    /// InterfaceType attribute it is treated as dual, so calls go through vtable slots in
    /// declaration order: inserting, removing or reordering a member shifts every later slot and
    /// sends calls to the wrong server method.
    /// </summary>
    [global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    [global::System.Runtime.InteropServices.Guid("947081DD-50F9-4B39-B01B-4309E08A676F")]
    [global::System.Runtime.InteropServices.ComImport()]
    public interface XComm___v6
    {
        /// <summary>
        /// DisabledServer is a read-write bool that crosses the boundary as a VARIANT_BOOL. Its
        /// getter and setter share one DispId, as COM property get/put pairs do, but in the vtable
        /// they take two separate consecutive slots with the getter first, so that order must be
        /// kept. Reading or assigning the property in C# compiles into these two calls.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027072)]
        bool DisabledServer
        {
            // The runtime supplies the getter body; if the server's property get returns a failing
            // HRESULT, the read throws instead of giving back false, so a caller that treats an
            // exception as false must catch it explicitly.
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [global::System.Runtime.InteropServices.DispId(1745027072)]
            get;
            // The value goes only into the server ([In]), so an assignment like obj.DisabledServer
            // = true sends the value and reads nothing back; whatever the server does with it
            // happens inside this put call.
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
            [param: global::System.Runtime.InteropServices.In()]
            [global::System.Runtime.InteropServices.DispId(1745027072)]
            set;
        }
        /// <summary>
        /// NCard is the only argument passed by value; Activity, VAddress, Svr, Pwr and Delay all
        /// go in both directions, so each variable the caller passes can hold a different value
        /// after the call. Pwr and Delay carry [Optional] with no declared default, so C# and
        /// late-bound callers may leave them out. VAddress is a 32-bit int while Activity, Svr and
        /// Delay are 16-bit shorts, so callers must declare matching variable types for each ref
        /// slot. Pwr travels as a BSTR; a null string reaches the server as a null BSTR.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809350)]
        void Enabled_Card([global::System.Runtime.InteropServices.In()] int NCard, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Activity, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref int VAddress, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Svr, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] ref short Delay);
        
        /// <summary>
        /// VAddress here is a 32-bit int passed by value, the same type that Enabled_Card hands
        /// back by reference, so a value obtained there can be passed in unchanged without a cast.
        /// Svr is required and in/out; Pwr is optional, so the call can be written with just
        /// VAddress and a short Svr variable.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809351)]
        void ReadCard([global::System.Runtime.InteropServices.In()] int VAddress, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Svr, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes no arguments and returns a bool converted from VARIANT_BOOL. A server failure
        /// reported as a failing HRESULT is thrown as an exception, not returned as false, so a
        /// caller that only checks the result won't see that kind of failure.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809352)]
        bool ConnectSRV();
        
        /// <summary>
        /// Has the same shape as ConnectSRV but its own DispId and vtable slot, so each name
        /// reaches a different server method. The interface itself imposes no order between these
        /// two calls or any other member; any sequencing a caller relies on is not expressed here.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809353)]
        bool ConnectWS();
        
        /// <summary>
        /// PhoneNumber is in-only; Msg, Srv and Pwr are in/out and none is marked optional, unlike
        /// Pwr on Enabled_Card, so every caller must supply a variable for each. Because Msg is
        /// passed by reference, the string variable the caller supplied may refer to a different
        /// string once the call returns.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809359)]
        void Send_SMS([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string PhoneNumber, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// The parameter shape matches Send_SMS with Address in place of PhoneNumber: one in-only
        /// BSTR followed by required in/out Msg, Srv and Pwr. Its DispId comes right after
        /// Send_SMS's and its vtable slot does too, so moving either declaration would swap which
        /// server method each name reaches.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809360)]
        void Send_E_Mail([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same four-parameter shape as Send_SMS and Send_E_Mail, with FaxNumber as the in-only
        /// string. The three DispIds are consecutive, and the declaration order here fixes their
        /// vtable order.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809361)]
        void Send_Fax([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FaxNumber, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// The result is a VARIANT marshalled as object (UnmanagedType.Struct), so its managed type
        /// depends on what the server stores in it: a boxed number, a string, or null for an empty
        /// VARIANT. Callers must check the runtime type before casting. Msg is in-only; Voice is an
        /// optional in/out short.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809367)]
        [return: global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object LocalVoice([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] ref short Voice);
        
        /// <summary>
        /// Has exactly the same signature as LocalVoice but a different DispId and vtable slot. The
        /// runtime binds early-bound calls by slot position, not by name, so renaming one
        /// declaration to the other without also moving it would still call the original slot's
        /// method.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809368)]
        [return: global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object VoiceOnTheNet([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] ref short Voice);
        
        /// <summary>
        /// IP is an in-only BSTR; Port is a required in/out 32-bit int and Msg a required in/out
        /// BSTR, so both caller variables can change; Srv is optional and in/out. Like LocalVoice,
        /// the result comes back as a VARIANT surfaced as object, and its type must be checked
        /// before use.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809375)]
        [return: global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object WriteSocket([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string IP, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref int Port, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] ref short Srv);
        
        /// <summary>
        /// Takes one in-only BSTR and returns a BSTR. The marshaller copies the returned BSTR into
        /// a new managed string and then frees the server's copy, so the caller owns nothing
        /// unmanaged afterwards. The argument is not passed by reference, so the caller's Pass
        /// variable is left unchanged.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809382)]
        [return: global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string SendPassword([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Pass);
        
        /// <summary>
        /// VAddress is a 16-bit short here, while Enabled_Card, ReadCard, ReadLogCard and
        /// DeleteAllMemoryAux use a 32-bit int for VAddress. Passing an int from those calls needs
        /// a cast, and an unchecked C# cast wraps values above 32767: for example, 40000 becomes
        /// 40000 - 65536 = -25536. Srv is the only by-reference argument.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809389)]
        void ReadNumTransAux([global::System.Runtime.InteropServices.In()] short VAddress, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Srv is a 32-bit int by reference here, unlike the short Srv in ReadNumTransAux just
        /// above, so a short variable won't compile in that slot; declare an int. VAddress is also
        /// an int, matching the type Enabled_Card returns.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809390)]
        void ReadLogCard([global::System.Runtime.InteropServices.In()] int VAddress, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref int Srv);
        
        /// <summary>
        /// VAddress and Srv are both 32-bit ints, as in ReadLogCard, and Pwr is required here (no
        /// [Optional]), so every caller must supply a string variable for it. All three of Srv, Pwr
        /// and the return path can carry values back; only VAddress is in-only.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809391)]
        void DeleteAllMemoryAux([global::System.Runtime.InteropServices.In()] int VAddress, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref int Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes no arguments and returns a 16-bit short, so results range from -32768 to 32767.
        /// The result has the same type as the short Ind parameter of several members such as
        /// PlcType, so it can bound a loop over Ind without a cast.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809399)]
        short MaxSrv();
        
        /// <summary>
        /// Returns a short with no arguments. Since PlcType takes a short Ind, a loop such as for
        /// (short i = 0; i &lt; obj.MaxPlc(); i++) feeds PlcType without casts; calling MaxPlc
        /// inside the condition runs a COM call on every iteration, so storing it once first avoids
        /// repeated round trips.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809400)]
        short MaxPlc();
        
        /// <summary>
        /// Ind is passed by value and Srv in both directions, and the result is a 32-bit int.
        /// Because Ind is not by reference, the caller's variable is never altered by this call,
        /// unlike Ind in most of the address-based members below.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809401)]
        int PlcType([global::System.Runtime.InteropServices.In()] short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Address is an in-only BSTR; Ind and Srv are required in/out shorts; ShortDt (a
        /// VARIANT_BOOL), Value and Code are optional in/out; the result is a 32-bit int. LDT
        /// further down has exactly the same parameter list and result type.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809402)]
        int DT([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] ref bool ShortDt, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address is a short passed by value here, not the BSTR Address that DT takes, so the same
        /// variable cannot serve both. Srv is required and in/out; Value and Code are optional
        /// in/out BSTRs; the BSTR result is copied into a new managed string.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809403)]
        [return: global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string WK0([global::System.Runtime.InteropServices.In()] short Address, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Takes a BSTR Address in, then required in/out Ind and Srv, and returns a bool converted
        /// from VARIANT_BOOL. PLC_OUT and MX have this exact parameter list and result type, and EV
        /// has the same list but returns int.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809406)]
        bool PLC_IN([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Its signature is identical to PLC_IN and its DispId and vtable slot come right after it,
        /// so swapping the two declarations would compile unchanged yet silently swap which server
        /// method each name calls.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809407)]
        bool PLC_OUT([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Address, then required in/out Ind and Srv, then optional in/out Value and Code,
        /// returning a bool. MY, WL and WY share this exact list and result type, so code written
        /// against one compiles against the others; only the slot differs.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809410)]
        bool WR([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Takes the same five parameters as WR, with Value and Code optional, but returns a 32-bit
        /// int instead of a bool, so a result check written for WR must change if a call is moved
        /// here.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809411)]
        int SV([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Takes only Address, Ind and Srv, none optional, and returns an int; late-bound callers
        /// must pass all three. Ind and Srv come back by reference.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809412)]
        int EV([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Like WK0 without Srv: a short Address by value, then optional in/out Value and Code,
        /// returning a BSTR. With no Srv here, a caller that inspects Srv after every call has
        /// nothing to read, and omitting both optional strings leaves WK1(address) as a valid call.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809413)]
        [return: global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string WK1([global::System.Runtime.InteropServices.In()] short Address, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address, Ind and Srv with no optional parameters, returning bool; the same list as
        /// PLC_IN. Address is a BSTR here, while IH takes a short Address.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809414)]
        bool MX([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Same list as WR: optional Value and Code follow the required Ind and Srv. Adding these
        /// two optional strings to the MX parameters gives this list.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809415)]
        bool MY([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address is a short passed by value, unlike MX's BSTR Address; Ind and Srv come back by
        /// reference and the result is a bool.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809416)]
        bool IH([global::System.Runtime.InteropServices.In()] short Address, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Takes a short Address with required Ind and Srv and optional Value and Code, returning
        /// bool. It relates to IH as MY relates to MX: the same leading parameters plus the two
        /// optional strings.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809417)]
        bool OH([global::System.Runtime.InteropServices.In()] short Address, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Same parameter list and bool result as WR, MY and WY; only its DispId and vtable slot
        /// set it apart, so its position in this declaration must stay as it is.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809420)]
        bool WL([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Identical parameters and int result to DT, including the optional VARIANT_BOOL ShortDt
        /// and the optional Value and Code; only the DispId and slot differ.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809421)]
        int LDT([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] ref bool ShortDt, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Ind is a short passed by value, not by reference as in WL or LDT, so the caller's Ind is
        /// never changed by this call. Srv is required and in/out; Value and Code are optional; the
        /// result is a bool.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809422)]
        bool K0([global::System.Runtime.InteropServices.In()] short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// The same as K0 without Srv: Ind by value, then optional in/out Value and Code, returning
        /// bool. Leaving out both optional strings gives K1(ind).
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809423)]
        bool K1([global::System.Runtime.InteropServices.In()] short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Point is an in-only BSTR; Value and Code are optional in/out BSTRs, and the BSTR result
        /// is copied into a new managed string. With both optional arguments omitted, the call can
        /// be written with Point alone.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809439)]
        [return: global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string DataPoint([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Point, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Takes one in-only BSTR and returns a BSTR, with no by-reference arguments, so nothing
        /// the caller passes is changed; a server failure only shows up as an exception.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809455)]
        [return: global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string Send_Log([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg);
        
        /// <summary>
        /// Takes no arguments and returns a short, the same shape as MaxSrv and MaxPlc; its result
        /// has the same type as EnergyData's short Ind, so it can bound a loop over that index
        /// without a cast.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809463)]
        short MaxEny();
        
        /// <summary>
        /// Ind is a short by value and Srv is in/out; the result is a BSTR copied into a managed
        /// string.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809472)]
        [return: global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string EnergyData([global::System.Runtime.InteropServices.In()] short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Value is an in-only BSTR and comes first here, while Ind and Srv are required in/out
        /// shorts and Code is optional; the result is a BSTR. Unlike DT and WR, where Value trails
        /// Ind and Srv and is optional, a positional call must put the value string first.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809473)]
        [return: global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string AuxEnergy([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address is a short by value, Srv is in/out, and the result is a short. VirtualAddress
        /// takes a short named CPU_Address, so this result can be passed there without a cast.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809474)]
        short CPU_Address([global::System.Runtime.InteropServices.In()] short Address, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Num_card is in-only; level, Data and Ora are required in/out BSTRs; XData1 and XData2
        /// are optional in/out BSTRs; the result is a short. Unlike Enabled_Card and ReadCard, it
        /// has no Srv, Svr or Pwr parameter.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809482)]
        short Local_card([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Num_card, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string level, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Ora, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string XData1, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string XData2);
        
        /// <summary>
        /// Num_Fascia is a short by value; Inizio and Fine are required in/out BSTRs; Address and
        /// Svr are required in/out shorts; Pwr is optional. Set_Band further down has the same
        /// shape (NBand, StartHour, StopHour, Address, Svr, Pwr), so arguments prepared for one fit
        /// the other by type.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809483)]
        void Set_Fasce([global::System.Runtime.InteropServices.In()] short Num_Fascia, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Inizio, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Fine, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Address, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Svr, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Code is a 32-bit int passed by value; Srv is required and in/out; Data is an optional
        /// in/out BSTR, so the call can be written with Code and Srv only.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809491)]
        void Busy([global::System.Runtime.InteropServices.In()] int Code, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data);
        
        /// <summary>
        /// NameFile is in-only and Srv is the single optional parameter, so a call may pass just
        /// the file name; in that case no Srv value is returned to the caller.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809492)]
        void FrameCapture([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string NameFile, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] ref short Srv);
        
        /// <summary>
        /// TimeRecorder is a short by value. NameFile is passed by reference here, unlike
        /// FrameCapture where it is in-only, so the caller's string variable may refer to a
        /// different string afterwards. Srv is optional.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809493)]
        void VideoCapture([global::System.Runtime.InteropServices.In()] short TimeRecorder, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string NameFile, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] ref short Srv);
        
        /// <summary>
        /// Value is a short by value and Srv an optional in/out short, so SetUpperLimit(value) is a
        /// complete call.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809494)]
        void SetUpperLimit([global::System.Runtime.InteropServices.In()] short Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] ref short Srv);
        
        /// <summary>
        /// Same signature as SetUpperLimit, with adjacent DispIds and vtable slots; exchanging the
        /// two declarations would compile and silently swap the server methods reached.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809495)]
        void SetLowerLimit([global::System.Runtime.InteropServices.In()] short Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] ref short Srv);
        
        /// <summary>
        /// Identical to VideoCapture except that the first parameter, Destination, is a 32-bit int
        /// instead of a short: NameFile is in/out and Srv optional.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809496)]
        void MyVideo([global::System.Runtime.InteropServices.In()] int Destination, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string NameFile, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] ref short Srv);
        
        /// <summary>
        /// CPU_Address is a short by value, Srv is in/out, and the result is a 32-bit int, the same
        /// type as the VAddress taken by ReadCard, ReadLogCard and DeleteAllMemoryAux, so it can be
        /// passed to them without a cast. ReadNumTransAux takes a short VAddress and would need a
        /// narrowing cast.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809502)]
        int VirtualAddress([global::System.Runtime.InteropServices.In()] short CPU_Address, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Process is a 32-bit int by value, Srv in/out, and the result is a 32-bit float, so
        /// callers needing double precision must widen it themselves.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809507)]
        float TaskTime([global::System.Runtime.InteropServices.In()] int Process, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Takes one in-only BSTR and returns a BSTR, with nothing by reference. SysCnfAux and
        /// SysCnfPlc add an optional in/out Value after the same Command string.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809508)]
        [return: global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string SysCnf([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Command);
        
        /// <summary>
        /// Address is a short by value; Ind and Srv are required in/out; the result is a BSTR. MEV
        /// below has these three parameters plus optional Value and Code.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809521)]
        [return: global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string MSV([global::System.Runtime.InteropServices.In()] short Address, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// The same as MSV plus optional in/out Value and Code; leaving both out gives a call that
        /// matches MSV's argument list.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809522)]
        [return: global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string MEV([global::System.Runtime.InteropServices.In()] short Address, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Ind is a short by value here, so it doesn't come back; Srv is in/out; Pwr is required
        /// (no [Optional]), so each caller must supply a string variable.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809530)]
        void ResetInput([global::System.Runtime.InteropServices.In()] short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// ValueLed is the only in-only parameter; ValueBuzzer, Ind, Srv and Pwr are all required
        /// and by reference, so every one of those caller variables can hold a new value
        /// afterwards.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809538)]
        void SetLedPRX([global::System.Runtime.InteropServices.In()] short ValueLed, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short ValueBuzzer, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Num_Inp is in-only; Ind, Srv and Pwr are required and in/out. ResetOneInputIO further
        /// down adds MasterIO, SlaveIO and IS_Slave between Num_Inp and Ind.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809546)]
        void ResetOneInput([global::System.Runtime.InteropServices.In()] short Num_Inp, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Value is an in-only BSTR; TimeOFF, Ind and Srv are required in/out shorts; Pwr is
        /// optional. WriteDSPBackLight has this same shape and the next DispId.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809554)]
        void WriteDSPBuzzer([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short TimeOFF, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same parameter shape as WriteDSPBuzzer, so the two calls can be swapped by type alone;
        /// only the vtable slot and DispId decide which server method runs.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809555)]
        void WriteDSPBackLight([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short TimeOFF, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes ten parameters: Msg in-only, then Num_Line, LineMode, BuzzMode, BuzzTime, LedMode,
        /// LedTime, Ind and Srv as required in/out shorts, then optional Pwr. Because eight shorts
        /// sit in a row, passing them out of order still compiles; named arguments keep each value
        /// in its intended slot.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809556)]
        void DSPWriteMsg([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Num_Line, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short LineMode, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short BuzzMode, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short BuzzTime, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short LedMode, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short LedTime, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes MsgL1 in-only and MsgL2 and MsgL3 in/out, followed by the same LineMode through
        /// Srv sequence as DSPWriteMsg and optional Pwr, eleven parameters in all. There is no
        /// Num_Line here, so arguments copied from a DSPWriteMsg call shift by one slot if not
        /// adjusted.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809557)]
        void DSPWrite3Msg([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string MsgL1, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL2, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL3, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short LineMode, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short BuzzMode, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short BuzzTime, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short LedMode, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short LedTime, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// The same as DSPWrite3Msg with an added in/out MsgL4, twelve parameters in all; only
        /// MsgL1 is in-only, and the other line strings may come back changed.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809558)]
        void DSPWrite4Msg([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string MsgL1, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL2, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL3, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL4, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short LineMode, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short BuzzMode, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short BuzzTime, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short LedMode, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short LedTime, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is a short by value, Srv is in/out, and Pwr is optional, so ReadDisplay(ind, ref
        /// srv) is a complete call.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809559)]
        void ReadDisplay([global::System.Runtime.InteropServices.In()] short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Button is a short by value; Ind and Srv are required in/out; Pwr is optional.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809567)]
        void ResetButtonDSP([global::System.Runtime.InteropServices.In()] short Button, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Command is an in-only BSTR and Value an optional in/out BSTR; the result is a BSTR.
        /// Without Value, the call has the same argument list as SysCnf.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809584)]
        [return: global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string SysCnfAux([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Command, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Same signature as SysCnfAux; only its slot and DispId differ, so the two declarations
        /// must stay in this order.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809585)]
        [return: global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string SysCnfPlc([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Command, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Takes one in-only BSTR and returns nothing, with no by-reference arguments, so the only
        /// failure it can report is a failing HRESULT, which arrives as an exception.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809586)]
        void ProcessName([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);
        
        /// <summary>
        /// The first parameter, WordOut, is itself an in/out BSTR, so the caller's string may be
        /// replaced; Ind and Srv are required in/out; Pwr is optional.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809594)]
        void SetAllOutput([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string WordOut, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Code is a 32-bit int by value; Ind and Srv are required in/out; Value and Pwr are
        /// optional in/out BSTRs, in that order.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809595)]
        void SubCode([global::System.Runtime.InteropServices.In()] int Code, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Value is a short by value; Ind and Srv are required in/out; Pwr is optional.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809596)]
        void ReadLogCassaforte([global::System.Runtime.InteropServices.In()] short Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// CodeImp is a 32-bit int by value; CardNum (int), level (short), FlagControl, DateScad
        /// and HourScad (BSTRs) and Timeframes (short) are required and in/out; Data1 and Data2 are
        /// optional in/out ints; the result is a BSTR. Mixing int and short ref slots means each
        /// caller variable must be declared with the exact type shown.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809618)]
        [return: global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string WriteCard([global::System.Runtime.InteropServices.In()] int CodeImp, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref int CardNum, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short level, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string FlagControl, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string DateScad, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string HourScad, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Timeframes, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] ref int Data1, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] ref int Data2);
        
        /// <summary>
        /// CodeA is a 32-bit int by value; LivA, Ind and Srv are required in/out shorts; Pwr, CodeB
        /// and LivB are optional. Positional calls can only leave out optional arguments from the
        /// right, so passing CodeB while skipping Pwr needs named arguments.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809627)]
        void WriteValidCode([global::System.Runtime.InteropServices.In()] int CodeA, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short LivA, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] ref int CodeB, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] ref short LivB);
        
        /// <summary>
        /// Address is in-only; value1 and value2 (BSTRs) and Ind and Srv (shorts) are required and
        /// in/out; Code, value3 and Value4 through Value8 are optional; the result is a BSTR. C#
        /// named arguments are case-sensitive, so callers must write value3 but Value4 exactly as
        /// declared.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809638)]
        [return: global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string MDT([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string value1, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string value2, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string value3, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value4, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value5, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value6, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value7, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value8);
        
        /// <summary>
        /// Value is a 32-bit int by value; Ind and Srv are required in/out; Pwr is optional.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809647)]
        void SetOutPrx([global::System.Runtime.InteropServices.In()] int Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same list as WR, MY and WL: BSTR Address, required Ind and Srv, optional Value and Code,
        /// with a bool result.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809662)]
        bool WY([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Takes one in-only BSTR and returns a byte, so the result is unsigned and lies between 0
        /// and 255; storing it in a signed sbyte would need a cast.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809671)]
        byte ByteDecode([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string CodeByte);
        
        /// <summary>
        /// Value is an in-only BSTR; Ind and Srv are required in/out; Pwr is optional.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809680)]
        void CommandScene([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is a short by value and Srv is in/out, with no result; any data this call produces
        /// can reach the caller only through Srv.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809681)]
        void ReadDimmer([global::System.Runtime.InteropServices.In()] short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Register is a short by value; Value, Ind and Srv are required in/out shorts; Pwr is
        /// optional. Value is by reference, so the caller's variable may differ after the call.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809682)]
        void WriteDimmer([global::System.Runtime.InteropServices.In()] short Register, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes no arguments and returns nothing; the caller learns of a failure only through an
        /// exception raised from a failing HRESULT.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809691)]
        void StartServer();
        
        /// <summary>
        /// Same empty signature as StartServer, in the next vtable slot, so moving either
        /// declaration would swap which method each name reaches.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809692)]
        void StartWorkstation();
        
        /// <summary>
        /// myName is an in-only BSTR; ISActive is a required in/out bool marshalled as
        /// VARIANT_BOOL, so the caller's variable can change; the result is a 32-bit int.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809693)]
        int SerchApp([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string myName, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool ISActive);
        
        /// <summary>
        /// lForm is marshalled as an IDispatch pointer and passed by reference, so the object
        /// handed over must be one the marshaller can expose through IDispatch, and the caller's
        /// variable may refer to a different object afterwards. UnlockMouse below takes no
        /// arguments.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809719)]
        void LockMouse([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object lForm);
        
        /// <summary>
        /// Takes no arguments and returns nothing; nothing in this interface ties it to an earlier
        /// LockMouse call.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809720)]
        void UnlockMouse();
        
        /// <summary>
        /// Flag is a short by value, Srv is in/out, Value is an optional in/out BSTR, and the
        /// result is a bool.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809737)]
        bool Ext_Process_Flag([global::System.Runtime.InteropServices.In()] short Flag, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Value is an in-only BSTR; Ind and Srv are required in/out; Pwr is optional.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809746)]
        void WriteEnabledCnfDSP([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Code is an in-only BSTR here and comes first, while elsewhere in this interface Code is
        /// usually an optional in/out string near the end; Ind and Srv are required; Pwr is
        /// optional.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809747)]
        void WriteDSPSetting([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Code, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Cmd is an in-only BSTR; Id and Srv are required in/out shorts; Value is an optional
        /// in/out BSTR.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809756)]
        void MultimediaPlayer([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Cmd, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Id, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// key is a short by value; name1, name2, nameValue and Value are required in/out BSTRs, so
        /// all four caller strings may be replaced; the result is a BSTR.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809758)]
        [return: global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string IntSyswin([global::System.Runtime.InteropServices.In()] short key, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string name1, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string name2, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string nameValue, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Ind is a short by value and Srv is in/out; the result is a BSTR. CounterIn2 and
        /// CounterIn3 have the identical signature on the next two DispIds.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809768)]
        [return: global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string CounterIn1([global::System.Runtime.InteropServices.In()] short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Same signature as CounterIn1 and CounterIn3; the three differ only by slot, so their
        /// declaration order must match the server.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809769)]
        [return: global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string CounterIn2([global::System.Runtime.InteropServices.In()] short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Same signature as CounterIn1 and CounterIn2, in the slot after CounterIn2.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809770)]
        [return: global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string CounterIn3([global::System.Runtime.InteropServices.In()] short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Ind is a short by value and Srv is in/out, with no result.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809771)]
        void ReadCounter([global::System.Runtime.InteropServices.In()] short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Takes no arguments and returns a BSTR copied into a new managed string.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809772)]
        [return: global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ObjVersion();
        
        /// <summary>
        /// Address is in-only; NumReg, Ind and Srv are required in/out shorts; Value is optional
        /// with a declared default that the C# compiler inserts when it is left out; Code is
        /// optional with no declared default; the result is a 32-bit int.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809787)]
        int DTHP([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short NumReg, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue("")] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address is a short by value; Ind and Srv are required in/out; the result is a Flag. The
        /// return carries no MarshalAs, so the runtime applies its default COM marshalling for
        /// Flag.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809788)]
        Flag HP_ReadIO([global::System.Runtime.InteropServices.In()] short Address, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Registry is in-only; Root, key, Section and nameValue are required in/out BSTRs; Value
        /// is optional with a declared default of "*"; the result is a BSTR. A call that leaves out
        /// Value sends "*" for it, and a caller that wants a different value must pass it
        /// explicitly.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809798)]
        [return: global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string XML([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Registry, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Root, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string key, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Section, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string nameValue, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue("*")] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Buffer is a 32-bit int by value; Ind and Srv are required in/out; the result is a 32-bit
        /// float.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809817)]
        float BufferCount([global::System.Runtime.InteropServices.In()] int Buffer, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Pause uses C# default-value syntax, unlike the DefaultParameterValue attributes
        /// elsewhere in this interface, so CallFilter() compiles with 10 inserted at the call site.
        /// Changing the 10 affects only callers recompiled afterwards.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809819)]
        void CallFilter([global::System.Runtime.InteropServices.In()] int Pause=10);
        
        /// <summary>
        /// Index is a short by value; Ind and Srv are required in/out; Pwr is optional.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809830)]
        void ReadDaikinMode([global::System.Runtime.InteropServices.In()] short Index, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Command is a 32-bit int by value; Value is a required in/out BSTR; Ind and Srv are
        /// required in/out; there is no Pwr, unlike HP_WriteConfiguration below.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809841)]
        void HP_ReadConfiguration([global::System.Runtime.InteropServices.In()] int Command, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Same as HP_ReadConfiguration with a required in/out Pwr added at the end, so arguments
        /// cannot be reused between the two without supplying that extra string.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809842)]
        void HP_WriteConfiguration([global::System.Runtime.InteropServices.In()] int Command, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// DayWeek is a short by value; Master, Node, Ind and Srv are required in/out shorts.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809843)]
        void HP_ReadChrono([global::System.Runtime.InteropServices.In()] short DayWeek, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Master, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Node, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Master is in-only; Node, Group, Hour1 to Hour8, DayWeek, Ind and Srv are required in/out
        /// shorts; Pwr is required; fifteen parameters in all. DayWeek comes first in HP_ReadChrono
        /// but near the end here, so arguments copied between the two need reordering.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809844)]
        void HP_WriteChrono([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Node, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Group, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Hour1, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Hour2, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Hour3, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Hour4, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Hour5, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Hour6, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Hour7, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Hour8, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short DayWeek, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Num_Inp is in-only; MasterIO and SlaveIO (shorts), IS_Slave (a VARIANT_BOOL), Ind and
        /// Srv are required in/out; Pwr is required. It extends ResetOneInput with the three middle
        /// parameters.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809845)]
        void ResetOneInputIO([global::System.Runtime.InteropServices.In()] short Num_Inp, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short MasterIO, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short SlaveIO, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool IS_Slave, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Mode is a byte by value; Channel, Value, Delay1, Delay2, Ind and Srv are required in/out
        /// shorts; Attended (VARIANT_BOOL) is optional; Pwr is optional with a declared default.
        /// Leaving out only Pwr is possible positionally, but leaving out Attended while passing
        /// Pwr needs a named argument.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809856)]
        void DMX_SetValue([global::System.Runtime.InteropServices.In()] byte Mode, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Channel, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Delay1, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Delay2, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] ref bool Attended, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue("")] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Mode is a byte by value; Channel, Ind and Srv are required in/out shorts, with no result
        /// and no Pwr.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809857)]
        void DMX_ReadValue([global::System.Runtime.InteropServices.In()] byte Mode, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Channel, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Same signature as DMX_ReadValue, in the next slot.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809858)]
        void DMX_ReadDefaultValue([global::System.Runtime.InteropServices.In()] byte Mode, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Channel, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Mode is a byte by value; Channel is an in/out short but Value is an in/out byte here,
        /// while DMX_SetValue takes a short Value, so values outside 0 to 255 need a cast that an
        /// unchecked context truncates (300 becomes 44); Ind and Srv are required; Pwr is optional
        /// with a declared default.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809859)]
        void DMX_WriteDefaultValue([global::System.Runtime.InteropServices.In()] byte Mode, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Channel, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref byte Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue("")] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is a short by value, Srv is in/out, and Pwr is optional with a declared default, so
        /// DMX_Reset(ind, ref srv) is a complete call.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809860)]
        void DMX_Reset([global::System.Runtime.InteropServices.In()] short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue("")] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// XC_Code is a 32-bit int by value; Data is a required in/out BSTR; Ind is a 32-bit int
        /// here, not the short used by most members above, and Srv is a short; Pwr is optional with
        /// a declared default. ReadValue below has the identical signature.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809871)]
        void WriteValue([global::System.Runtime.InteropServices.In()] int XC_Code, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref int Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue("")] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same signature as WriteValue, including the int Ind, so one set of variables can serve
        /// both calls.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809872)]
        void ReadValue([global::System.Runtime.InteropServices.In()] int XC_Code, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref int Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue("")] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes a 32-bit int by value and returns a Flag, the same result type as HP_ReadIO.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809873)]
        Flag WordDecode([global::System.Runtime.InteropServices.In()] int WordValue);
        
        /// <summary>
        /// NPhone is an in-only BSTR; Activity, VAddress (int) and Svr are required in/out; Master
        /// is optional with a declared default of 5, so leaving it out sends 5; Pwr is optional.
        /// Compared with Enabled_Card, the first argument is a string rather than an int, and
        /// Master stands where Delay was.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809884)]
        void Enabled_Phone([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Activity, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref int VAddress, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Svr, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue(((short)(5)))] ref short Master, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is a 32-bit int by value; Srv is in/out; Pwr is optional with a declared default;
        /// MasterHP is an optional VARIANT_BOOL here, whereas CheckPhone, ReadPhone and
        /// DeleteAllPhone declare MasterHP as a short.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809885)]
        void DeleteGsmLog([global::System.Runtime.InteropServices.In()] int Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue("")] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] ref bool MasterHP);
        
        /// <summary>
        /// Same as DeleteGsmLog plus an optional int NumLog whose declared default is 65535; a call
        /// that leaves NumLog out sends 65535, and an int holds it without overflow.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809886)]
        void ReadGsmLog([global::System.Runtime.InteropServices.In()] int Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue("")] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] ref bool MasterHP, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue(65535)] ref int NumLog);
        
        /// <summary>
        /// NPhone is an in-only BSTR; Ind is an in/out 32-bit int; Srv is an in/out short; MasterHP
        /// is an optional in/out short with a declared default of 0.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809887)]
        void CheckPhone([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref int Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// Ind is a 32-bit int by value; Srv is in/out; MasterHP is an optional short with a
        /// declared default of 0. DeleteAllPhone has this exact signature in the next slot.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809888)]
        void ReadPhone([global::System.Runtime.InteropServices.In()] int Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// Same signature as ReadPhone; only slot order separates them, so swapping the two
        /// declarations would silently swap the server methods reached.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809889)]
        void DeleteAllPhone([global::System.Runtime.InteropServices.In()] int Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// NameFile is in-only; MyMonth is an optional byte, MyYear and RootData are optional
        /// BSTRs, all in/out. There is no Srv, so the caller gets nothing back except through the
        /// optional arguments or an exception.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809890)]
        void Log_Show([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string NameFile, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] ref byte MyMonth, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MyYear, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string RootData);
        
        /// <summary>
        /// Compared with Send_SMS, this adds a required in/out Ind between Msg and Srv; PhoneNumber
        /// is in-only and Msg, Ind, Srv and Pwr are all required.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809898)]
        void Send_SMS_HP([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string PhoneNumber, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes a 32-bit int by value and returns a 32-bit int; any range conversion happens
        /// inside the server, since both sides here use the same type.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809909)]
        int WordToInteger([global::System.Runtime.InteropServices.In()] int Valore);
        
        /// <summary>
        /// The same int-in, int-out shape as WordToInteger, in the slot right after it.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809910)]
        int IntegertoWord([global::System.Runtime.InteropServices.In()] int Value);
        
        /// <summary>
        /// The same as Enabled_Phone with an in/out short TimeFrame inserted after Activity; Master
        /// again defaults to 5 when left out, and Pwr is optional.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809921)]
        void Enabled_PhonePass([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Activity, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short TimeFrame, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref int VAddress, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Svr, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue(((short)(5)))] ref short Master, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// NBand is a short by value; Ind is an in/out 32-bit int; Srv is an in/out short; Pwr is
        /// optional with a declared default.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809932)]
        void Read_Band([global::System.Runtime.InteropServices.In()] short NBand, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref int Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue("")] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// NBand is in-only; StartHour and StopHour are required in/out BSTRs; Address and Svr are
        /// required in/out shorts; Pwr is optional. This is the same shape as Set_Fasce.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809933)]
        void Set_Band([global::System.Runtime.InteropServices.In()] short NBand, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StartHour, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StopHour, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Address, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Svr, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master is in-only; Line, Ballast, Value, Ind and Srv are required in/out shorts; Pwr is
        /// optional with a declared default.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809944)]
        void DALI_OnOff_Ballast([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Line, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ballast, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue("")] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// The same as DALI_OnOff_Ballast with Group in the third position; the types match, so
        /// passing a ballast number here compiles without complaint.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809945)]
        void DALI_OnOff_Group([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Line, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Group, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue("")] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master is in-only; Line and Ballast are in/out shorts; level and Fade are in/out bytes,
        /// so values must fit 0 to 255; Ind and Srv are required; Pwr is optional with a declared
        /// default.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809946)]
        void DALI_Dimmer_Ballast([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Line, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ballast, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref byte level, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref byte Fade, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue("")] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// The same as DALI_Dimmer_Ballast with Group in place of Ballast; level and Fade are again
        /// bytes.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809947)]
        void DALI_Dimmer_Group([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Line, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Group, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref byte level, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref byte Fade, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue("")] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master is in-only; SceneL1 and SceneL2 are System.Array values passed by reference, so
        /// the caller's variables may refer to different arrays after the call; Ind and Srv are
        /// required; Pwr is optional with a declared default.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809948)]
        void DALI_Go_To_Scene([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref System.Array SceneL1, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref System.Array SceneL2, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue("")] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is a short by value and Srv is in/out, with no result.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809949)]
        void HP_ReadStatusDALI([global::System.Runtime.InteropServices.In()] short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Every parameter is by reference, none in-only: Master and Node (shorts), PacWrite
        /// (VARIANT_BOOL), Cmd (int) and subCmd (BSTR); the result is a BSTR. Cmd is an int here
        /// but a short in SendFillPacked, so moving a value across needs a cast that wraps in an
        /// unchecked context: 70000 becomes 70000 - 65536 = 4464.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809968)]
        [return: global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string FillPacket([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Master, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Node, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool PacWrite, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref int Cmd, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string subCmd);
        
        /// <summary>
        /// Master is in-only; Zone is an in/out short; Value is an in/out 32-bit int; Ind and Srv
        /// are required; Pwr is optional with a declared default.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809979)]
        void Set_Digital_AV([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Zone, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref int Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue("")] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master is in-only; Zone, Ind and Srv are required in/out shorts, with no result.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809980)]
        void Read_Digital_AV([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Zone, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Master is in-only; Zone and Command are in/out shorts; Value is an in/out int; Ind and
        /// Srv are required; Pwr is optional with a declared default.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809981)]
        void Set_Analog_AV([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Zone, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Command, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref int Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue("")] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master is in-only; Zone, Command, Ind and Srv are required in/out shorts; compared with
        /// Set_Analog_AV it drops Value and Pwr.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809982)]
        void Read_Analog_AV([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Zone, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Command, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Master is in-only; Scenery, Ind and Srv are required in/out shorts; Pwr is optional with
        /// a declared default.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809983)]
        void Set_Scenery_AV([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Scenery, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue("")] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master is in-only; IR_Command is a System.Array passed by reference, so the caller's
        /// variable may refer to a different array afterwards; Ind and Srv are required; Pwr is
        /// optional with a declared default.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809984)]
        void IR_Command_AV([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref System.Array IR_Command, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue("")] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master is in-only; Ind and Srv are required in/out; Pwr is optional with a declared
        /// default.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610809995)]
        void Reset_AV([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue("")] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// CPU_Address is a short by value; Master, Node and Srv are required in/out shorts; the
        /// result is a 32-bit int. Compared with VirtualAddress, it adds Master and Node between
        /// the address and Srv.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610810011)]
        int VirtualCpu_Address([global::System.Runtime.InteropServices.In()] short CPU_Address, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Master, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Node, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Value is in-only yet optional with a declared default, and Code is an optional in/out
        /// BSTR, so StandbySvr() with no arguments is a valid call; the result is a bool.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610810014)]
        bool StandbySvr([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue("")] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Ind is a short by value and Srv is in/out, with no result.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610810025)]
        void Status([global::System.Runtime.InteropServices.In()] short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv);
        
        /// <summary>
        /// Register is a 32-bit int by value; Bit (byte), Value (VARIANT_BOOL), Ind and Srv are
        /// required in/out; Code is optional; the result is a 32-bit int.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610810041)]
        int WriteBit([global::System.Runtime.InteropServices.In()] int Register, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref byte Bit, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool Value, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Master is in-only; Node, Ind, Srv, Cmd (a short), subCmd (BSTR) and SendWrite
        /// (VARIANT_BOOL) are required in/out; Pwr is optional with a declared default. The
        /// parameter order differs from FillPacket, which puts the bool before Cmd and has no Ind
        /// or Srv, so arguments can't be copied across positionally.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610810055)]
        void SendFillPacked([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Node, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Cmd, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string subCmd, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref bool SendWrite, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue("PASSWORD_PLACEHOLDER")] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master is in-only; Node, Ind and Srv are required in/out shorts; Pwr is optional with a
        /// declared default.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610810066)]
        void SendEnabled([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Node, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue("")] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Address is in-only; Subject, Msg and Srv are required in/out; Attachment is optional
        /// with a declared default and Pwr optional without one. Passing Pwr while leaving out
        /// Attachment needs a named argument.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610810084)]
        void Service_Email([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Subject, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue("")] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Attachment, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master is in-only; NBand, Ind and Srv are required in/out shorts; Pwr is optional with a
        /// declared default.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610810095)]
        void Read_BandPhonePass([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short NBand, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue("")] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master is in-only; NBand is an in/out short; StartHour, StartMinute, StopHour and
        /// StopMinute are required in/out BSTRs; Ind and Srv are required; Pwr is optional with a
        /// declared default. Unlike Set_Band, minutes travel separately and there is no Address or
        /// Svr. As the last member, it occupies the final vtable slot, so new members can only be
        /// appended after it.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.InteropServices.DispId(1610810096)]
        void Set_BandPhonePass([global::System.Runtime.InteropServices.In()] short Master, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short NBand, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StartHour, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StartMinute, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StopHour, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StopMinute, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Ind, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref short Srv, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.Optional()] [global::System.Runtime.InteropServices.DefaultParameterValue("")] [global::System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    }
}
