/*
 * Declares the managed view of a COM object's interface so .NET code can call its members through
 * a runtime callable wrapper. No member has a managed body: ComImport together with InternalCall
 * and MethodCodeType.Runtime makes the runtime forward every call to the native object. Strings
 * travel as BSTR, bool as VARIANT_BOOL and object results as VARIANT. Most members take one
 * by-value input followed by In/Out ref parameters, so the native side can rewrite the caller's
 * variables, and many end with optional ref strings. The declarations hold no state and impose no
 * call order of their own.
 */
namespace Drive_Xcomm
{


	/// <summary>
	/// The short 16 is a TypeLibTypeFlags value, which is FHidden in that enum. The Guid is the
	/// interface ID the runtime asks for through QueryInterface when a COM object is cast to this
	/// type, so an object that does not answer to that ID makes the cast throw
	/// InvalidCastException. There is no InterfaceType attribute, so the runtime treats the
	/// interface as dual and binds early calls by vtable slot in declaration order. Reordering,
	/// inserting or removing members therefore shifts every later slot. No member sets PreserveSig,
	/// so a failing HRESULT comes back as an exception rather than a return value.
	/// </summary>
	[System.Runtime.InteropServices.TypeLibType((short)16)]
	[System.Runtime.InteropServices.GuidAttribute("3783F66D-12E7-40F8-B7DC-B41F393E0B34")]
	[System.Runtime.InteropServices.ComImport]
	public interface XComm___v47
	{
		/// <summary>
		/// The getter and setter share one DispId, which late-bound callers use to reach the
		/// property. In the vtable they take two adjacent slots, getter first. Keep both accessors
		/// and their order so that every method after them stays on its slot.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1745027072)]
		bool DisabledServer
		{
			// Reading the property calls the native getter, and the runtime turns the VARIANT_BOOL
			// it returns into a managed bool.
			[System.Runtime.InteropServices.DispIdAttribute(1745027072)]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
			get;
			// Assigning the property calls the native setter. The In attribute on the value
			// parameter means the new value only travels to the object and nothing is copied back.
			[System.Runtime.InteropServices.DispIdAttribute(1745027072)]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
			[param:System.Runtime.InteropServices.In]
			set;
		}

		/// <summary>
		/// NCard goes to the object by value as a 32-bit int. Activity, VAddress and Svr are passed
		/// by reference in both directions, so after the call those caller variables hold whatever
		/// the object wrote. Pwr and Delay are Optional, so a C# caller may leave them out.
		/// VAddress is int while Activity, Svr and Delay are short, and a ref argument must match
		/// its declared type exactly. If a caller drops the ref keyword, which C# allows on
		/// ComImport interfaces, the compiler passes a temporary and any written-back value is
		/// lost.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809350)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void Enabled_Card([System.Runtime.InteropServices.In] int NCard, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Activity, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref int VAddress, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Svr, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref short Delay);

		/// <summary>
		/// VAddress is a by-value int and Svr is an In/Out short. The optional Pwr BSTR can also be
		/// overwritten by the object. ReadLogCard and DeleteAllMemoryAux take Svr as int instead,
		/// so one short variable cannot be reused for all three calls.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809351)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void ReadCard([System.Runtime.InteropServices.In] int VAddress, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Svr, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Takes no parameters and returns a VARIANT_BOOL, which arrives as a managed bool. Nothing
		/// in these declarations requires calling it before any other member.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809352)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		bool ConnectSRV();

		/// <summary>
		/// Has the same shape as ConnectSRV: no parameters and a bool result converted from
		/// VARIANT_BOOL. It sits on the slot directly after ConnectSRV, so the two must keep this
		/// relative order.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809353)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		bool ConnectWS();

		/// <summary>
		/// PhoneNumber is input-only, while Msg, Srv and Pwr are In/Out, so the caller's message
		/// text and Pwr string can come back changed. None of the four parameters is optional.
		/// Every call must therefore supply a short variable for Srv and string variables for Msg
		/// and Pwr.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809359)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void Send_SMS([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string PhoneNumber, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Has exactly the Send_SMS shape with Address in place of PhoneNumber: one input-only BSTR
		/// followed by required In/Out Msg, Srv and Pwr. Swapping the two calls still compiles, so
		/// only the method name tells them apart.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809360)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void Send_E_Mail([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Repeats the same four-parameter shape, with FaxNumber as the input-only BSTR. The object
		/// can rewrite Msg and Pwr in place, so copy them before the call if the original text is
		/// needed afterwards.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809361)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void Send_Fax([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FaxNumber, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// The object result is marshalled as UnmanagedType.Struct, which is a VARIANT. It may
		/// therefore arrive as a boxed number, a string, null or another convertible value, so
		/// type-check it before casting. Msg is input-only and Voice is an optional In/Out short.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
		[System.Runtime.InteropServices.DispIdAttribute(1610809367)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		object LocalVoice([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref short Voice);

		/// <summary>
		/// Has the same signature as LocalVoice: an input-only Msg BSTR, an optional In/Out short
		/// Voice and a VARIANT result delivered as object. Only the name, DispId and vtable slot
		/// distinguish the two.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
		[System.Runtime.InteropServices.DispIdAttribute(1610809368)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		object VoiceOnTheNet([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref short Voice);

		/// <summary>
		/// IP is input-only. Port is an In/Out 32-bit int, Msg an In/Out BSTR and Srv an optional
		/// In/Out short, and the result is a VARIANT returned as object. The declaration puts no
		/// range on Port.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
		[System.Runtime.InteropServices.DispIdAttribute(1610809375)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		object WriteSocket([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string IP, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref int Port, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref short Srv);

		/// <summary>
		/// Pass is an input-only BSTR passed by value, so it cannot be written back to the caller.
		/// The BSTR result arrives as a new managed string.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		[System.Runtime.InteropServices.DispIdAttribute(1610809382)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		string SendPassword([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Pass);

		/// <summary>
		/// VAddress is a short here, while ReadCard and ReadLogCard take it as int. A 32-bit
		/// address must be cast down to short, and values outside -32768 to 32767 wrap; for
		/// example, 40000 becomes -25536 under an unchecked conversion. Srv is an In/Out short.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809389)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void ReadNumTransAux([System.Runtime.InteropServices.In] short VAddress, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv);

		/// <summary>
		/// VAddress is a by-value int and Srv is an In/Out int rather than a short. A caller's
		/// short Srv variable will not bind to this ref parameter, so it needs a separate int
		/// variable.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809390)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void ReadLogCard([System.Runtime.InteropServices.In] int VAddress, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref int Srv);

		/// <summary>
		/// Follows the ReadLogCard shape, with an int VAddress and an In/Out int Srv, and adds an
		/// In/Out Pwr BSTR. Unlike Pwr on many other members, this one has no Optional attribute,
		/// so it must always be supplied.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809391)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void DeleteAllMemoryAux([System.Runtime.InteropServices.In] int VAddress, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref int Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Takes no arguments and returns a 16-bit short, so its result lies between -32768 and
		/// 32767. It occupies the slot just before MaxPlc, and both must keep this order.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809399)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		short MaxSrv();

		/// <summary>
		/// Like MaxSrv, takes no parameters and returns a short. Nothing is passed by reference, so
		/// the call cannot change any caller variable.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809400)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		short MaxPlc();

		/// <summary>
		/// Ind is a by-value short and Srv an In/Out short, and the result is a 32-bit int. Ind
		/// only travels to the object, so Srv is the only caller variable the call can change.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809401)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		int PlcType([System.Runtime.InteropServices.In] short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv);

		/// <summary>
		/// Returns an int and takes Address as an input-only BSTR. Ind and Srv are required In/Out
		/// shorts. ShortDt (a bool sent as VARIANT_BOOL), Value and Code are optional In/Out
		/// parameters, so a caller that reads them after the call sees what the object left there.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809402)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		int DT([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref bool ShortDt, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Takes Address as a by-value short rather than a string and returns a BSTR. Srv is a
		/// required In/Out short, and Value and Code are optional In/Out BSTRs.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		[System.Runtime.InteropServices.DispIdAttribute(1610809403)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		string WK0([System.Runtime.InteropServices.In] short Address, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Pairs an input-only Address BSTR with required In/Out shorts Ind and Srv, and returns a
		/// bool converted from VARIANT_BOOL. PLC_OUT has exactly the same signature, so only the
		/// member called decides which native entry runs.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809406)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		bool PLC_IN([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv);

		/// <summary>
		/// Shares the PLC_IN shape: Address is input-only, Ind and Srv may be rewritten, and the
		/// result is a managed bool. There are no optional parameters, so all three arguments are
		/// required.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809407)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		bool PLC_OUT([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv);

		/// <summary>
		/// Returns a bool and takes an input-only Address string, required In/Out shorts Ind and
		/// Srv, and optional In/Out BSTRs Value and Code.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809410)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		bool WR([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Has the same parameter list as WR (Address, Ind, Srv, Value and Code) but returns an int
		/// instead of a bool. A caller switching between the two must change how it stores the
		/// result.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809411)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		int SV([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Returns an int and takes only the input-only Address BSTR plus the required In/Out
		/// shorts Ind and Srv. It has no optional Value or Code.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809412)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		int EV([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv);

		/// <summary>
		/// Takes a by-value short Address and two optional In/Out BSTRs, Value and Code, and
		/// returns a BSTR. Unlike WK0 it has no Srv parameter, so the only caller variables it can
		/// touch are the two strings.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		[System.Runtime.InteropServices.DispIdAttribute(1610809413)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		string WK1([System.Runtime.InteropServices.In] short Address, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Returns a bool and takes an input-only Address BSTR with required In/Out shorts Ind and
		/// Srv.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809414)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		bool MX([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv);

		/// <summary>
		/// Adds optional In/Out Value and Code BSTRs to the MX parameter list and still returns a
		/// bool.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809415)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		bool MY([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Takes Address by value as a short rather than a string, then required In/Out shorts Ind
		/// and Srv, and returns a bool. A caller that holds the address as text must convert it
		/// first, and values outside -32768 to 32767 do not fit.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809416)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		bool IH([System.Runtime.InteropServices.In] short Address, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv);

		/// <summary>
		/// Uses a short Address like IH, adds optional In/Out Value and Code BSTRs, and returns a
		/// bool converted from VARIANT_BOOL.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809417)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		bool OH([System.Runtime.InteropServices.In] short Address, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Has exactly the WR signature: an input-only Address BSTR, In/Out shorts Ind and Srv, and
		/// optional In/Out Value and Code, returning a bool.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809420)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		bool WL([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Matches DT's parameter list (Address, Ind, Srv and optional ShortDt, Value and Code) and
		/// also returns an int. The two differ only by name, DispId and slot.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809421)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		int LDT([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref bool ShortDt, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Takes Ind by value as a short, a required In/Out short Srv and optional In/Out BSTRs
		/// Value and Code, and returns a bool.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809422)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		bool K0([System.Runtime.InteropServices.In] short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Drops the Srv parameter that K0 has, keeping a by-value short Ind plus optional In/Out
		/// Value and Code, and returns a bool.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809423)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		bool K1([System.Runtime.InteropServices.In] short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Point is an input-only BSTR, Value and Code are optional In/Out BSTRs, and the result is
		/// a BSTR. None of its parameters is a short, so no Ind or Srv variable is involved.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		[System.Runtime.InteropServices.DispIdAttribute(1610809439)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		string DataPoint([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Point, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Msg is an input-only BSTR passed by value, so it cannot change in the caller. The BSTR
		/// result arrives as a new managed string.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		[System.Runtime.InteropServices.DispIdAttribute(1610809455)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		string Send_Log([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg);

		/// <summary>
		/// Takes no arguments and returns a short, in the same parameterless shape as MaxSrv and
		/// MaxPlc.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809463)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		short MaxEny();

		/// <summary>
		/// Takes a by-value short Ind and an In/Out short Srv and returns a BSTR. Its result
		/// arrives as text, so any numeric use needs explicit parsing by the caller.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		[System.Runtime.InteropServices.DispIdAttribute(1610809472)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		string EnergyData([System.Runtime.InteropServices.In] short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv);

		/// <summary>
		/// Value is an input-only BSTR, Ind and Srv are required In/Out shorts, and Code is an
		/// optional In/Out BSTR. The result is a BSTR.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		[System.Runtime.InteropServices.DispIdAttribute(1610809473)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		string AuxEnergy([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Address is a by-value short and Srv an In/Out short, and the result is a short. Both the
		/// input and the result therefore lie in -32768 to 32767.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809474)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		short CPU_Address([System.Runtime.InteropServices.In] short Address, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv);

		/// <summary>
		/// Num_card is an input-only BSTR, and level, Data and Ora are required In/Out BSTRs, with
		/// XData1 and XData2 as optional ones. The result is a short. All five strings after
		/// Num_card are passed by reference, so the call can replace any of the caller's copies.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809482)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		short Local_card([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Num_card, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string level, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Ora, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string XData1, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string XData2);

		/// <summary>
		/// Num_Fascia is a by-value short. Inizio and Fine are required In/Out BSTRs, Address and
		/// Svr are In/Out shorts, and Pwr is an optional BSTR. There is no return value, so results
		/// can reach the caller only through the ref parameters.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809483)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void Set_Fasce([System.Runtime.InteropServices.In] short Num_Fascia, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Inizio, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Fine, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Address, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Svr, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Code is a by-value int, Srv an In/Out short and Data an optional In/Out BSTR. It returns
		/// void.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809491)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void Busy([System.Runtime.InteropServices.In] int Code, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data);

		/// <summary>
		/// NameFile is input-only and the only other parameter is an optional In/Out short Srv. A
		/// C# caller can therefore call it with just the file name.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809492)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void FrameCapture([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string NameFile, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref short Srv);

		/// <summary>
		/// TimeRecorder is a by-value short, so its value must lie in -32768 to 32767. NameFile is
		/// a required In/Out BSTR here, unlike FrameCapture where the name is input-only, and Srv
		/// is an optional In/Out short.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809493)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void VideoCapture([System.Runtime.InteropServices.In] short TimeRecorder, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string NameFile, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref short Srv);

		/// <summary>
		/// Value is a by-value short and is never written back. Srv is an optional In/Out short.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809494)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void SetUpperLimit([System.Runtime.InteropServices.In] short Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref short Srv);

		/// <summary>
		/// Has the same shape as SetUpperLimit: a by-value short Value and an optional In/Out Srv.
		/// Nothing in these declarations checks the two limit values against each other.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809495)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void SetLowerLimit([System.Runtime.InteropServices.In] short Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref short Srv);

		/// <summary>
		/// Destination is a by-value int, NameFile a required In/Out BSTR and Srv an optional
		/// In/Out short. It returns void.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809496)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void MyVideo([System.Runtime.InteropServices.In] int Destination, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string NameFile, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref short Srv);

		/// <summary>
		/// The parameter named CPU_Address is a by-value short, Srv is an In/Out short, and the
		/// result is a wider int. An int result can be passed without a cast to members whose
		/// VAddress is int, such as ReadCard, but it needs a narrowing cast for ReadNumTransAux,
		/// whose VAddress is short.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809502)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		int VirtualAddress([System.Runtime.InteropServices.In] short CPU_Address, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv);

		/// <summary>
		/// Process is a by-value int and Srv an In/Out short. The result is a 32-bit float, so it
		/// carries single precision of about seven significant digits.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809507)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		float TaskTime([System.Runtime.InteropServices.In] int Process, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv);

		/// <summary>
		/// Takes a single input-only Command BSTR and returns a BSTR. It has no by-reference
		/// parameters, so no caller variable can change.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		[System.Runtime.InteropServices.DispIdAttribute(1610809508)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		string SysCnf([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Command);

		/// <summary>
		/// Address is a by-value short, Ind and Srv are required In/Out shorts, and the result is a
		/// BSTR.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		[System.Runtime.InteropServices.DispIdAttribute(1610809521)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		string MSV([System.Runtime.InteropServices.In] short Address, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv);

		/// <summary>
		/// Adds optional In/Out Value and Code BSTRs to the MSV list and also returns a BSTR.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		[System.Runtime.InteropServices.DispIdAttribute(1610809522)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		string MEV([System.Runtime.InteropServices.In] short Address, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Ind is a by-value short, Srv an In/Out short and Pwr a required In/Out BSTR.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809530)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void ResetInput([System.Runtime.InteropServices.In] short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// ValueLed is a by-value short. ValueBuzzer, Ind and Srv are In/Out shorts and Pwr is a
		/// required In/Out BSTR. So ValueBuzzer, unlike ValueLed, can be changed in the caller by
		/// the call.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809538)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void SetLedPRX([System.Runtime.InteropServices.In] short ValueLed, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short ValueBuzzer, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Num_Inp is a by-value short, Ind and Srv are In/Out shorts, and Pwr is a required BSTR.
		/// ResetOneInputIO later adds MasterIO, SlaveIO and IS_Slave between Num_Inp and Ind.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809546)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void ResetOneInput([System.Runtime.InteropServices.In] short Num_Inp, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Value is an input-only BSTR, followed by In/Out shorts TimeOFF, Ind and Srv and an
		/// optional Pwr. Value is text even though TimeOFF is numeric, so callers format it
		/// themselves.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809554)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void WriteDSPBuzzer([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short TimeOFF, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Matches WriteDSPBuzzer's parameter list exactly (Value, TimeOFF, Ind, Srv and optional
		/// Pwr), so mixing up the two calls compiles without error.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809555)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void WriteDSPBackLight([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short TimeOFF, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Msg is input-only. It is followed by eight In/Out shorts (Num_Line, LineMode, BuzzMode,
		/// BuzzTime, LedMode, LedTime, Ind and Srv) and an optional Pwr. All eight must be short
		/// variables because they are passed by reference.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809556)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void DSPWriteMsg([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Num_Line, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short LineMode, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short BuzzMode, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short BuzzTime, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short LedMode, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short LedTime, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// MsgL1 is input-only, but MsgL2 and MsgL3 are In/Out BSTRs, so the second and third lines
		/// can be rewritten in the caller while the first cannot. Compared with DSPWriteMsg it
		/// drops Num_Line and keeps the seven In/Out shorts from LineMode to Srv, plus an optional
		/// Pwr.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809557)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void DSPWrite3Msg([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string MsgL1, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL2, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL3, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short LineMode, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short BuzzMode, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short BuzzTime, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short LedMode, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short LedTime, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Adds MsgL4 as a further In/Out BSTR to the DSPWrite3Msg list. MsgL1 is still input-only,
		/// and the same seven In/Out shorts and optional Pwr follow.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809558)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void DSPWrite4Msg([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string MsgL1, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL2, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL3, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL4, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short LineMode, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short BuzzMode, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short BuzzTime, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short LedMode, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short LedTime, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Ind is a by-value short, Srv an In/Out short and Pwr an optional In/Out BSTR. It returns
		/// void.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809559)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void ReadDisplay([System.Runtime.InteropServices.In] short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Button is a by-value short, Ind and Srv are In/Out shorts, and Pwr is an optional BSTR.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809567)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void ResetButtonDSP([System.Runtime.InteropServices.In] short Button, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Command is input-only, Value is an optional In/Out BSTR, and the result is a BSTR.
		/// Compared with SysCnf, the only addition is that optional Value.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		[System.Runtime.InteropServices.DispIdAttribute(1610809584)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		string SysCnfAux([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Command, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);

		/// <summary>
		/// Has the same signature as SysCnfAux: an input-only Command, an optional In/Out Value and
		/// a BSTR result.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		[System.Runtime.InteropServices.DispIdAttribute(1610809585)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		string SysCnfPlc([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Command, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);

		/// <summary>
		/// Sends a single input-only Name BSTR and returns nothing. In managed code, the only sign
		/// of failure is the exception raised from a failing HRESULT.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809586)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void ProcessName([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);

		/// <summary>
		/// WordOut is a required In/Out BSTR rather than an input-only value, so it can come back
		/// altered. It is followed by In/Out shorts Ind and Srv and an optional Pwr.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809594)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void SetAllOutput([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string WordOut, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Code is a by-value int, Ind and Srv are In/Out shorts, and Value and Pwr are optional
		/// In/Out BSTRs.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809595)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void SubCode([System.Runtime.InteropServices.In] int Code, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Value is a by-value short, Ind and Srv are In/Out shorts, and Pwr is an optional BSTR.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809596)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void ReadLogCassaforte([System.Runtime.InteropServices.In] short Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// CodeImp is a by-value int. CardNum is an In/Out int, level an In/Out short, FlagControl,
		/// DateScad and HourScad In/Out BSTRs, Timeframes an In/Out short, and Data1 and Data2
		/// optional In/Out ints. The result is a BSTR. Because int and short ref parameters are
		/// mixed, each caller variable must match its declared width exactly.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		[System.Runtime.InteropServices.DispIdAttribute(1610809618)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		string WriteCard([System.Runtime.InteropServices.In] int CodeImp, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref int CardNum, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short level, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string FlagControl, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string DateScad, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string HourScad, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Timeframes, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref int Data1, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref int Data2);

		/// <summary>
		/// CodeA is a by-value int and LivA an In/Out short, followed by In/Out Ind and Srv, an
		/// optional Pwr, and then optional CodeB (int) and LivB (short) by reference. These
		/// optional parameters follow Pwr, so a C# caller supplying CodeB must either pass Pwr
		/// positionally or use named arguments.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809627)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void WriteValidCode([System.Runtime.InteropServices.In] int CodeA, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short LivA, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref int CodeB, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref short LivB);

		/// <summary>
		/// Address is input-only, value1 and value2 are required In/Out BSTRs, and Ind and Srv are
		/// In/Out shorts. Seven optional In/Out BSTRs follow: Code and value3 through Value8. The
		/// result is a BSTR. The names' capitalisation varies, and C# named arguments must match
		/// each one exactly.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		[System.Runtime.InteropServices.DispIdAttribute(1610809638)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		string MDT([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string value1, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string value2, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string value3, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value4, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value5, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value6, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value7, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value8);

		/// <summary>
		/// Value is a by-value 32-bit int, followed by In/Out shorts Ind and Srv and an optional
		/// Pwr.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809647)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void SetOutPrx([System.Runtime.InteropServices.In] int Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Has the WR and WL signature: an input-only Address BSTR, In/Out shorts Ind and Srv, and
		/// optional In/Out Value and Code, returning a bool.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809662)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		bool WY([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// CodeByte is an input-only BSTR and the result is a byte, so the returned value is
		/// limited to 0 to 255.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809671)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		byte ByteDecode([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string CodeByte);

		/// <summary>
		/// Value is an input-only BSTR, followed by In/Out shorts Ind and Srv and an optional Pwr.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809680)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void CommandScene([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Ind is a by-value short and Srv an In/Out short, and the return type is void. Srv is
		/// therefore the only value this call can hand back.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809681)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void ReadDimmer([System.Runtime.InteropServices.In] short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv);

		/// <summary>
		/// Register is a by-value short, and Value, Ind and Srv are In/Out shorts, with an optional
		/// Pwr. Because Value is passed by reference, a literal cannot be passed with ref; the
		/// caller needs a short variable.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809682)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void WriteDimmer([System.Runtime.InteropServices.In] short Register, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Takes no parameters and returns nothing. From managed code, the only observable outcome
		/// is whether it throws.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809691)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void StartServer();

		/// <summary>
		/// Like StartServer, takes nothing and returns nothing. It occupies the next vtable slot.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809692)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void StartWorkstation();

		/// <summary>
		/// myName is an input-only BSTR, ISActive is an In/Out bool sent as VARIANT_BOOL, and the
		/// result is an int. ISActive is the only by-reference value, so it is the one caller
		/// variable the call can change.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809693)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		int SerchApp([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string myName, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool ISActive);

		/// <summary>
		/// lForm is passed by reference and marshalled as an IDispatch pointer, so the object given
		/// must expose IDispatch. Because it is In/Out, the caller's reference can be replaced by
		/// the call.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809719)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void LockMouse([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object lForm);

		/// <summary>
		/// Takes no parameters, so nothing in its signature links it to the object passed to
		/// LockMouse.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809720)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void UnlockMouse();

		/// <summary>
		/// The short parameter named Flag is passed by value, Srv is an In/Out short and Value is
		/// an optional In/Out BSTR. The result is a bool converted from VARIANT_BOOL.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809737)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		bool Ext_Process_Flag([System.Runtime.InteropServices.In] short Flag, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);

		/// <summary>
		/// Value is an input-only BSTR, followed by In/Out shorts Ind and Srv and an optional Pwr.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809746)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void WriteEnabledCnfDSP([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Has the same shape as WriteEnabledCnfDSP, but its leading input-only BSTR is named Code.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809747)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void WriteDSPSetting([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Code, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Cmd is input-only, Id and Srv are In/Out shorts, and Value is an optional In/Out BSTR.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809756)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void MultimediaPlayer([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Cmd, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Id, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);

		/// <summary>
		/// key is a by-value short. name1, name2, nameValue and Value are required In/Out BSTRs,
		/// and the result is a BSTR. All four strings can be rewritten by the call.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		[System.Runtime.InteropServices.DispIdAttribute(1610809758)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		string IntSyswin([System.Runtime.InteropServices.In] short key, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string name1, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string name2, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string nameValue, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);

		/// <summary>
		/// Ind is a by-value short, Srv an In/Out short, and the result is a BSTR.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		[System.Runtime.InteropServices.DispIdAttribute(1610809768)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		string CounterIn1([System.Runtime.InteropServices.In] short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv);

		/// <summary>
		/// Has the same signature as CounterIn1. The three CounterIn members differ only in name,
		/// DispId and slot.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		[System.Runtime.InteropServices.DispIdAttribute(1610809769)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		string CounterIn2([System.Runtime.InteropServices.In] short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv);

		/// <summary>
		/// Completes that set with the same short Ind, In/Out Srv and BSTR result.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		[System.Runtime.InteropServices.DispIdAttribute(1610809770)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		string CounterIn3([System.Runtime.InteropServices.In] short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv);

		/// <summary>
		/// Ind is a by-value short and Srv a by-reference short, and the return type is void,
		/// unlike the CounterIn members, which return a BSTR.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809771)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void ReadCounter([System.Runtime.InteropServices.In] short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv);

		/// <summary>
		/// Takes nothing and returns a BSTR, which arrives as a managed string.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		[System.Runtime.InteropServices.DispIdAttribute(1610809772)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		string ObjVersion();

		/// <summary>
		/// Returns an int. Address is input-only, and NumReg, Ind and Srv are In/Out shorts. Value
		/// is optional with a declared default, which the C# compiler passes when a caller omits
		/// it. Code is also optional.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809787)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		int DTHP([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short NumReg, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Address is a by-value short, Ind and Srv are In/Out shorts, and the result is a Flag
		/// value marshalled by the runtime.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809788)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		Flag HP_ReadIO([System.Runtime.InteropServices.In] short Address, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv);

		/// <summary>
		/// Registry is input-only, and Root, key, Section and nameValue are required In/Out BSTRs.
		/// The optional Value defaults to "*" when a C# caller leaves it out. The result is a BSTR.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		[System.Runtime.InteropServices.DispIdAttribute(1610809798)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		string XML([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Registry, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Root, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string key, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Section, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string nameValue, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue("*"), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);

		/// <summary>
		/// Buffer is a by-value int and Ind and Srv are In/Out shorts. The result is a float.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809817)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		float BufferCount([System.Runtime.InteropServices.In] int Buffer, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv);

		/// <summary>
		/// Pause is a by-value int with a C# default of 10, so a call with no argument sends 10.
		/// This is the only member whose default is written as a C# optional parameter rather than
		/// through DefaultParameterValue.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809819)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void CallFilter([System.Runtime.InteropServices.In] int Pause = 10);

		/// <summary>
		/// Index is a by-value short, Ind and Srv are In/Out shorts, and Pwr is an optional BSTR.
		/// It returns void.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809830)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void ReadDaikinMode([System.Runtime.InteropServices.In] short Index, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Command is a by-value int, Value a required In/Out BSTR, and Ind and Srv In/Out shorts.
		/// There is no Pwr here, while the matching write member that follows takes one.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809841)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void HP_ReadConfiguration([System.Runtime.InteropServices.In] int Command, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv);

		/// <summary>
		/// Same list as the read member above, plus Pwr as an In/Out BSTR after Srv. Pwr has no
		/// Optional attribute, so, unlike most Pwr parameters, it cannot be left out.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809842)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void HP_WriteConfiguration([System.Runtime.InteropServices.In] int Command, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// DayWeek is a by-value short, then Master, Node, Ind and Srv are In/Out shorts. DayWeek
		/// is input-only here, but the matching write member passes it by reference.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809843)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void HP_ReadChrono([System.Runtime.InteropServices.In] short DayWeek, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Master, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Node, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv);

		/// <summary>
		/// Master is a by-value short. Thirteen In/Out shorts follow (Node, Group, Hour1 to Hour8,
		/// DayWeek, Ind and Srv), then a required Pwr. Each needs its own short variable because
		/// every one is passed by reference.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809844)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void HP_WriteChrono([System.Runtime.InteropServices.In] short Master, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Node, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Group, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Hour1, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Hour2, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Hour3, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Hour4, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Hour5, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Hour6, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Hour7, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Hour8, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short DayWeek, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Num_Inp is a by-value short. MasterIO and SlaveIO are In/Out shorts, IS_Slave is an
		/// In/Out bool sent as VARIANT_BOOL, Ind and Srv are In/Out shorts, and Pwr is a required
		/// BSTR.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809845)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void ResetOneInputIO([System.Runtime.InteropServices.In] short Num_Inp, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short MasterIO, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short SlaveIO, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool IS_Slave, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Mode is a by-value byte, so it lies in 0 to 255. Channel, Value, Delay1, Delay2, Ind and
		/// Srv are In/Out shorts, Attended is an optional bool, and Pwr is optional with a declared
		/// default. Value is a short here but a byte in DMX_WriteDefaultValue, so 300 fits here but
		/// not there.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809856)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void DMX_SetValue([System.Runtime.InteropServices.In] byte Mode, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Channel, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Delay1, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Delay2, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref bool Attended, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Mode is a by-value byte, and Channel, Ind and Srv are In/Out shorts. There is no Pwr
		/// parameter.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809857)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void DMX_ReadValue([System.Runtime.InteropServices.In] byte Mode, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Channel, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv);

		/// <summary>
		/// Has the same signature as DMX_ReadValue: a by-value byte Mode and In/Out shorts Channel,
		/// Ind and Srv.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809858)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void DMX_ReadDefaultValue([System.Runtime.InteropServices.In] byte Mode, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Channel, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv);

		/// <summary>
		/// Mode is a by-value byte, Channel an In/Out short and Value an In/Out byte limited to 0
		/// to 255, followed by Ind, Srv and an optional Pwr. A short such as 300 must be checked
		/// before narrowing, since an unchecked cast to byte gives 44.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809859)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void DMX_WriteDefaultValue([System.Runtime.InteropServices.In] byte Mode, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Channel, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref byte Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Ind is a by-value short, Srv an In/Out short and Pwr optional with a declared default.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809860)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void DMX_Reset([System.Runtime.InteropServices.In] short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// XC_Code is a by-value int and Data a required In/Out BSTR. Ind is an In/Out int rather
		/// than a short, Srv an In/Out short and Pwr optional. A short Ind variable used with other
		/// members cannot be passed here.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809871)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void WriteValue([System.Runtime.InteropServices.In] int XC_Code, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref int Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Has the same signature as WriteValue. Data is In/Out in both, so either call can return
		/// text through it.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809872)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void ReadValue([System.Runtime.InteropServices.In] int XC_Code, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref int Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// WordValue is a by-value int and the result is a Flag. ByteDecode, by contrast, takes a
		/// string and returns a byte.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809873)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		Flag WordDecode([System.Runtime.InteropServices.In] int WordValue);

		/// <summary>
		/// NPhone is an input-only BSTR. Activity is an In/Out short, VAddress an In/Out int and
		/// Svr an In/Out short. Master is optional with a default of 5, so omitting it sends 5, and
		/// Pwr is optional too. The shape follows Enabled_Card, with a string instead of the int
		/// NCard and Master in place of Delay.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809884)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void Enabled_Phone([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Activity, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref int VAddress, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Svr, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue((short)5)] ref short Master, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Ind is a by-value int, Srv an In/Out short, Pwr optional with a declared default, and
		/// MasterHP an optional In/Out bool. MasterHP is bool here but short in CheckPhone,
		/// ReadPhone and DeleteAllPhone, so one variable cannot serve both groups.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809885)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void DeleteGsmLog([System.Runtime.InteropServices.In] int Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref bool MasterHP);

		/// <summary>
		/// Same parameters as DeleteGsmLog plus an optional In/Out int NumLog. When a C# caller
		/// omits NumLog, 65535 is sent.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809886)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void ReadGsmLog([System.Runtime.InteropServices.In] int Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref bool MasterHP, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(65535)] ref int NumLog);

		/// <summary>
		/// NPhone is input-only, Ind an In/Out int and Srv an In/Out short. MasterHP is an optional
		/// In/Out short that defaults to 0 when omitted.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809887)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void CheckPhone([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref int Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue((short)0)] ref short MasterHP);

		/// <summary>
		/// Ind is a by-value int, Srv an In/Out short and MasterHP an optional short that defaults
		/// to 0.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809888)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void ReadPhone([System.Runtime.InteropServices.In] int Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue((short)0)] ref short MasterHP);

		/// <summary>
		/// Has the same signature as ReadPhone: a by-value int Ind, an In/Out short Srv and an
		/// optional short MasterHP that defaults to 0.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809889)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void DeleteAllPhone([System.Runtime.InteropServices.In] int Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue((short)0)] ref short MasterHP);

		/// <summary>
		/// NameFile is input-only. MyMonth is an optional In/Out byte, while MyYear and RootData
		/// are optional In/Out BSTRs, so month and year are passed with different types.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809890)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void Log_Show([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string NameFile, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref byte MyMonth, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MyYear, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string RootData);

		/// <summary>
		/// Compared with Send_SMS, this SMS member inserts an In/Out short Ind before Srv.
		/// PhoneNumber is input-only, Msg is In/Out, and Pwr is a required In/Out BSTR.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809898)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void Send_SMS_HP([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string PhoneNumber, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Valore goes in as a by-value int and the result is an int. Both are 32 bits, so nothing
		/// is narrowed at the interop boundary.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809909)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		int WordToInteger([System.Runtime.InteropServices.In] int Valore);

		/// <summary>
		/// Value goes in as a by-value int and comes back as an int, with no narrowing at the
		/// boundary.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809910)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		int IntegertoWord([System.Runtime.InteropServices.In] int Value);

		/// <summary>
		/// Like Enabled_Phone, but with an In/Out short TimeFrame inserted after Activity. Calls
		/// copied from Enabled_Phone therefore need the extra argument, or every later positional
		/// argument shifts. Master still defaults to 5 and Pwr is optional.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809921)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void Enabled_PhonePass([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Activity, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short TimeFrame, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref int VAddress, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Svr, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue((short)5)] ref short Master, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// NBand is a by-value short, Ind an In/Out int rather than a short, Srv an In/Out short,
		/// and Pwr optional with a declared default.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809932)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void Read_Band([System.Runtime.InteropServices.In] short NBand, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref int Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// NBand is a by-value short. StartHour and StopHour are required In/Out BSTRs, Address and
		/// Svr are In/Out shorts, and Pwr is optional. This is the same layout as Set_Fasce.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809933)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void Set_Band([System.Runtime.InteropServices.In] short NBand, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StartHour, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StopHour, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Address, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Svr, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Master is a by-value short. Line, Ballast, Value, Ind and Srv are In/Out shorts, and Pwr
		/// is optional with a declared default.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809944)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void DALI_OnOff_Ballast([System.Runtime.InteropServices.In] short Master, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Line, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ballast, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Has the same layout as DALI_OnOff_Ballast, with Group in place of Ballast.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809945)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void DALI_OnOff_Group([System.Runtime.InteropServices.In] short Master, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Line, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Group, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// level and Fade are In/Out bytes, so each is limited to 0 to 255, while Master, Line,
		/// Ballast, Ind and Srv are shorts. Pwr is optional.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809946)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void DALI_Dimmer_Ballast([System.Runtime.InteropServices.In] short Master, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Line, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ballast, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref byte level, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref byte Fade, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Has the same layout as DALI_Dimmer_Ballast, with Group in place of Ballast. level and
		/// Fade are still bytes in the range 0 to 255.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809947)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void DALI_Dimmer_Group([System.Runtime.InteropServices.In] short Master, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Line, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Group, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref byte level, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref byte Fade, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// SceneL1 and SceneL2 are passed by reference as System.Array, which the runtime marshals
		/// as SAFEARRAYs. Because they are In/Out, the caller's array references can be replaced by
		/// the call. The declaration does not fix an element type.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809948)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void DALI_Go_To_Scene([System.Runtime.InteropServices.In] short Master, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref System.Array SceneL1, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref System.Array SceneL2, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Ind is a by-value short and Srv a by-reference short, and the return type is void.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809949)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void HP_ReadStatusDALI([System.Runtime.InteropServices.In] short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv);

		/// <summary>
		/// Every parameter is In/Out and none is by value: Master and Node are shorts, PacWrite a
		/// bool, Cmd an int and subCmd a BSTR. So every argument must be a variable. Cmd is int
		/// here but short in SendFillPacked. The result is a BSTR.
		/// </summary>
		[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
		[System.Runtime.InteropServices.DispIdAttribute(1610809968)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		string FillPacket([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Master, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Node, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool PacWrite, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref int Cmd, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string subCmd);

		/// <summary>
		/// Master is a by-value short. Zone is an In/Out short, Value an In/Out int, Ind and Srv
		/// In/Out shorts, and Pwr optional.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809979)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void Set_Digital_AV([System.Runtime.InteropServices.In] short Master, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Zone, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref int Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Master is a by-value short, and Zone, Ind and Srv are In/Out shorts. There is no Value
		/// or Pwr.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809980)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void Read_Digital_AV([System.Runtime.InteropServices.In] short Master, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Zone, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv);

		/// <summary>
		/// Like Set_Digital_AV, but with an In/Out short Command between Zone and Value. Value
		/// stays an int.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809981)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void Set_Analog_AV([System.Runtime.InteropServices.In] short Master, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Zone, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Command, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref int Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Master is by value, and Zone, Command, Ind and Srv are In/Out shorts.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809982)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void Read_Analog_AV([System.Runtime.InteropServices.In] short Master, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Zone, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Command, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv);

		/// <summary>
		/// Master is a by-value short, Scenery, Ind and Srv are In/Out shorts, and Pwr is optional.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809983)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void Set_Scenery_AV([System.Runtime.InteropServices.In] short Master, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Scenery, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// IR_Command is a by-reference System.Array marshalled as a SAFEARRAY that the call may
		/// replace. Master is a by-value short, Ind and Srv are In/Out shorts, and Pwr is optional.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809984)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void IR_Command_AV([System.Runtime.InteropServices.In] short Master, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref System.Array IR_Command, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Master is a by-value short, Ind and Srv are In/Out shorts, and Pwr is optional with a
		/// declared default.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610809995)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void Reset_AV([System.Runtime.InteropServices.In] short Master, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// CPU_Address is a by-value short, and Master, Node and Srv are In/Out shorts. The result
		/// is an int. Compared with VirtualAddress, it adds Master and Node by reference.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610810011)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		int VirtualCpu_Address([System.Runtime.InteropServices.In] short CPU_Address, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Master, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Node, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv);

		/// <summary>
		/// Both parameters are optional: Value is a by-value BSTR with a declared default and Code
		/// is an In/Out BSTR. A C# caller can therefore call it with no arguments at all. The
		/// result is a bool.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610810014)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		bool StandbySvr([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Ind is a by-value short and Srv an In/Out short, and the return type is void.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610810025)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void Status([System.Runtime.InteropServices.In] short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv);

		/// <summary>
		/// Register is a by-value int, Bit an In/Out byte, Value an In/Out bool, Ind and Srv In/Out
		/// shorts, and Code an optional In/Out BSTR. The result is an int. Bit accepts 0 to 255,
		/// and the declaration itself does not narrow it further.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610810041)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		int WriteBit([System.Runtime.InteropServices.In] int Register, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref byte Bit, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool Value, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Master is a by-value short. Node, Ind, Srv and Cmd are In/Out shorts, subCmd an In/Out
		/// BSTR and SendWrite an In/Out bool, and Pwr is optional with a declared default. Cmd is
		/// short here but int in FillPacket, so an int value above 32767 does not fit.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610810055)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void SendFillPacked([System.Runtime.InteropServices.In] short Master, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Node, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Cmd, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string subCmd, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool SendWrite, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue("PASSWORD_PLACEHOLDER"), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Master is a by-value short, Node, Ind and Srv are In/Out shorts, and Pwr is optional.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610810066)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void SendEnabled([System.Runtime.InteropServices.In] short Master, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Node, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Address is input-only. Subject and Msg are required In/Out BSTRs and Srv an In/Out
		/// short. Attachment is optional with a declared default, and Pwr is optional. Compared
		/// with Send_E_Mail, it adds Subject and Attachment and makes Pwr optional.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610810084)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void Service_Email([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Subject, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Attachment, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Master is a by-value short, NBand an In/Out short, and Ind and Srv In/Out shorts, with
		/// an optional Pwr. NBand is by reference here but by value in Read_Band, and Ind is short
		/// here but int there.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610810095)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void Read_BandPhonePass([System.Runtime.InteropServices.In] short Master, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short NBand, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Master is a by-value short and NBand an In/Out short. StartHour, StartMinute, StopHour
		/// and StopMinute are required In/Out BSTRs, followed by In/Out shorts Ind and Srv and an
		/// optional Pwr. Hours and minutes travel as text, so the declaration checks no range or
		/// format.
		/// </summary>
		[System.Runtime.InteropServices.DispIdAttribute(1610810096)]
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		void Set_BandPhonePass([System.Runtime.InteropServices.In] short Master, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short NBand, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StartHour, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StartMinute, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StopHour, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StopMinute, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Ind, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref short Srv, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
	}
}
