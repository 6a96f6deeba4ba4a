/*
 * Declares the managed binding to a COM automation object. No member has a managed body: a caller
 * casts a COM object obtained elsewhere to this interface, and the runtime forwards each call into
 * the server. Strings cross the boundary as BSTRs, object results as VARIANTs, Array arguments as
 * SAFEARRAYs and bool values as VARIANT_BOOLs. Many methods take their trailing arguments as
 * [In][Out] ref, so callers pass variables and read them back after the call, because the server
 * may overwrite them. The GUID, the member order and the DispIds must all match the server's type
 * library, since the runtime uses them to find each call.
 */
using System;
using Drive_Xcomm;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace Drive_Solririo
{
	/// <summary>
	/// The runtime passes this IID to QueryInterface when a COM object is cast to the interface; if
	/// it differs from the server's interface ID, the cast throws InvalidCastException instead of
	/// binding.
	/// </summary>
	[Guid("9577C404-326D-4325-92F0-72FE1C7DDA92")]
	[TypeLibType(16)]
	[ComImport]
	public interface SolriRio___v54
	{
		/// <summary>
		/// The getter and setter share one DispId, as COM properties do; an IDispatch caller tells
		/// them apart by the property-get or property-put flag.
		/// </summary>
		[DispId(1745027072)]
		bool DisabledServer
		{
			// InternalCall marks an accessor with no IL body; the runtime supplies the transition
			// into the COM object, so this property cannot be given managed logic here.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027072)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027072)]
			[param: In]
			set;
		}

		/// <summary>
		/// Activity, VAddress and Svr are required by-reference arguments, so the caller passes
		/// variables whose contents the server may change. Pwr and Delay are optional, and because
		/// they declare no DefaultParameterValue, a C# caller that omits them sends the default
		/// value of their type.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809350)]
		void Enabled_Card([In] int NCard, [In] [Out] ref short Activity, [In] [Out] ref int VAddress, [In] [Out] ref short Svr, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr, [Optional] [In] [Out] ref short Delay);

		/// <summary>
		/// VAddress is passed by value as an int here, while ReadNumTransAux takes a short; the
		/// widths must stay exactly as the type library declares, because the vtable call performs
		/// no conversion.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809351)]
		void ReadCard([In] int VAddress, [In] [Out] ref short Svr, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// The bool result crosses as a VARIANT_BOOL, the default for COM interfaces, and becomes a
		/// managed true or false on return.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809352)]
		bool ConnectSRV();

		/// <summary>
		/// Takes no arguments, so nothing the caller passes can affect the result; only state held
		/// inside the COM object determines it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809353)]
		bool ConnectWS();

		/// <summary>
		/// Only PhoneNumber is input-only. Msg, Srv and Pwr are all required by-reference arguments
		/// here, unlike many later methods where Pwr may be omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809359)]
		void Send_SMS([MarshalAs(UnmanagedType.BStr)] [In] string PhoneNumber, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Msg, [In] [Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// Has the same four-argument shape as Send_SMS, with the address string first; arguments
		/// swapped between positions of the same type still compile, so their order must be checked
		/// by hand.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809360)]
		void Send_E_Mail([MarshalAs(UnmanagedType.BStr)] [In] string Address, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Msg, [In] [Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// Matches the two methods above in shape and differs only in DispId and vtable slot, so a
		/// misplaced declaration would silently call the wrong one of the three.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809361)]
		void Send_Fax([MarshalAs(UnmanagedType.BStr)] [In] string FaxNumber, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Msg, [In] [Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// UnmanagedType.Struct on an object return means the server's VARIANT arrives as a managed
		/// object whose runtime type follows the VARIANT type, so callers should test the type
		/// before casting. Voice may be omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809367)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object LocalVoice([MarshalAs(UnmanagedType.BStr)] [In] string Msg, [Optional] [In] [Out] ref short Voice);

		/// <summary>
		/// Declared exactly like LocalVoice; only the DispId and slot differ, so both return the
		/// same VARIANT-backed object form.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809368)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object VoiceOnTheNet([MarshalAs(UnmanagedType.BStr)] [In] string Msg, [Optional] [In] [Out] ref short Voice);

		/// <summary>
		/// Port is a required by-reference 32-bit int and Msg a required by-reference BSTR; only
		/// Srv may be omitted, and the result comes back as a VARIANT-backed object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809375)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object WriteSocket([MarshalAs(UnmanagedType.BStr)] [In] string IP, [In] [Out] ref int Port, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Msg, [Optional] [In] [Out] ref short Srv);

		/// <summary>
		/// Pass goes in by value, and the result is a new BSTR converted to a managed string; a
		/// null BSTR from the server becomes null, so callers should allow for that.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809382)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SendPassword([MarshalAs(UnmanagedType.BStr)] [In] string Pass);

		/// <summary>
		/// VAddress is a 16-bit short passed by value here, so a caller holding an int address, as
		/// ReadCard and Enabled_Card use, must narrow it with an explicit cast.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809389)]
		void ReadNumTransAux([In] short VAddress, [In] [Out] ref short Srv);

		/// <summary>
		/// Srv is a by-reference int in this method rather than the short used by most members, so
		/// a short variable cannot be passed and a separate int variable is needed.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809390)]
		void ReadLogCard([In] int VAddress, [In] [Out] ref int Srv);

		/// <summary>
		/// Uses the same int-typed Srv as ReadLogCard, and Pwr is required rather than optional.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809391)]
		void DeleteAllMemoryAux([In] int VAddress, [In] [Out] ref int Srv, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// Takes no input and returns a 16-bit short, so any count it reports is limited to the
		/// short range.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809399)]
		short MaxSrv();

		/// <summary>
		/// Has the same no-argument, short-returning shape as MaxSrv, bound to its own DispId.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809400)]
		short MaxPlc();

		/// <summary>
		/// Ind is passed by value and Srv by reference; the result is a 32-bit int.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809401)]
		int PlcType([In] short Ind, [In] [Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809402)]
		int DT([MarshalAs(UnmanagedType.BStr)] [In] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [In] [Out] ref bool ShortDt, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Value, [Optional] [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Address is a by-value short rather than a BSTR. Srv is a required by-reference argument,
		/// Value and Code may be omitted, and the result is returned as a BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809403)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string WK0([In] short Address, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Value, [Optional] [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Address is given as a BSTR, Ind and Srv are required by-reference arguments, and the
		/// VARIANT_BOOL result converts to a managed bool.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809406)]
		bool PLC_IN([MarshalAs(UnmanagedType.BStr)] [In] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

		/// <summary>
		/// The parameter list matches PLC_IN exactly, so only the DispId and vtable slot separate
		/// the two.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809407)]
		bool PLC_OUT([MarshalAs(UnmanagedType.BStr)] [In] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809410)]
		bool WR([MarshalAs(UnmanagedType.BStr)] [In] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Value, [Optional] [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809411)]
		int SV([MarshalAs(UnmanagedType.BStr)] [In] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Value, [Optional] [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809412)]
		int EV([MarshalAs(UnmanagedType.BStr)] [In] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

		/// <summary>
		/// Unlike WK0, this takes no Srv argument; only the short Address is required, and Value
		/// and Code may be omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809413)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string WK1([In] short Address, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Value, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809414)]
		bool MX([MarshalAs(UnmanagedType.BStr)] [In] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809415)]
		bool MY([MarshalAs(UnmanagedType.BStr)] [In] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Value, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809416)]
		bool IH([In] short Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809417)]
		bool OH([In] short Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Value, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809420)]
		bool WL([MarshalAs(UnmanagedType.BStr)] [In] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Value, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Code);

		/// <summary>
		/// The optional ShortDt is a by-reference bool placed before the optional Value and Code
		/// strings, so a caller who supplies Value but skips ShortDt must use named arguments.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809421)]
		int LDT([MarshalAs(UnmanagedType.BStr)] [In] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [In] [Out] ref bool ShortDt, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Value, [Optional] [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809422)]
		bool K0([In] short Ind, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Value, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809423)]
		bool K1([In] short Ind, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Value, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Code);

		/// <summary>
		/// Point is the only required argument; Value and Code are optional by-reference BSTRs, and
		/// the result is returned as a BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809439)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string DataPoint([MarshalAs(UnmanagedType.BStr)] [In] string Point, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Value, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Code);

		/// <summary>
		/// Msg goes in by value only, and the reply comes back as a BSTR converted to a managed
		/// string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809455)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string Send_Log([MarshalAs(UnmanagedType.BStr)] [In] string Msg);

		/// <summary>
		/// Has the same no-argument, short-returning form as MaxSrv and MaxPlc.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809463)]
		short MaxEny();

		/// <summary>
		/// Ind is input-only while Srv is by reference, and the result returns as a BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809472)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string EnergyData([In] short Ind, [In] [Out] ref short Srv);

		/// <summary>
		/// Value is the leading input string; Ind and Srv are required by-reference arguments, and
		/// only Code may be omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809473)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string AuxEnergy([MarshalAs(UnmanagedType.BStr)] [In] string Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Code);

		/// <summary>
		/// Both Address and the result are 16-bit shorts, whereas VirtualAddress returns a 32-bit
		/// int from a short input.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809474)]
		short CPU_Address([In] short Address, [In] [Out] ref short Srv);

		/// <summary>
		/// The four strings after Num_card are required by-reference BSTRs that the server may
		/// rewrite. XData1 and XData2 are optional, and the short result is separate from all these
		/// outputs.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809482)]
		short Local_card([MarshalAs(UnmanagedType.BStr)] [In] string Num_card, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string level, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Data, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Ora, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string XData1, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string XData2);

		/// <summary>
		/// Inizio and Fine are by-reference strings, Address and Svr are by-reference shorts, and
		/// Pwr is optional; Set_Band further down has the same layout.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809483)]
		void Set_Fasce([In] short Num_Fascia, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Inizio, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Fine, [In] [Out] ref short Address, [In] [Out] ref short Svr, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// Code here is a by-value int, not a string, and Data is an optional by-reference BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809491)]
		void Busy([In] int Code, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Data);

		/// <summary>
		/// NameFile is input-only and Srv is optional, so the call can be made with the file name
		/// alone.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809492)]
		void FrameCapture([MarshalAs(UnmanagedType.BStr)] [In] string NameFile, [Optional] [In] [Out] ref short Srv);

		/// <summary>
		/// TimeRecorder is a by-value short, so any value it carries must fit between -32768 and
		/// 32767; NameFile is by reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809493)]
		void VideoCapture([In] short TimeRecorder, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string NameFile, [Optional] [In] [Out] ref short Srv);

		/// <summary>
		/// Value is a by-value short limited to -32768 through 32767, and Srv may be omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809494)]
		void SetUpperLimit([In] short Value, [Optional] [In] [Out] ref short Srv);

		/// <summary>
		/// Mirrors SetUpperLimit in every parameter; only the DispId and slot differ.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809495)]
		void SetLowerLimit([In] short Value, [Optional] [In] [Out] ref short Srv);

		/// <summary>
		/// Destination is a 32-bit int passed by value, and NameFile is a required by-reference
		/// string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809496)]
		void MyVideo([In] int Destination, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string NameFile, [Optional] [In] [Out] ref short Srv);

		/// <summary>
		/// Takes a 16-bit input but returns a 32-bit int, so the result type is wider than the
		/// input type.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809502)]
		int VirtualAddress([In] short CPU_Address, [In] [Out] ref short Srv);

		/// <summary>
		/// The result is a single-precision float marshaled as a 4-byte real, which carries about
		/// seven significant digits.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809507)]
		float TaskTime([In] int Process, [In] [Out] ref short Srv);

		/// <summary>
		/// Command goes in by value and the reply is a BSTR; the Aux and Plc variants below add an
		/// optional by-reference Value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809508)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SysCnf([MarshalAs(UnmanagedType.BStr)] [In] string Command);

		/// <summary>
		/// Address is a by-value short, Ind and Srv are by reference, and the result is a BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809521)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string MSV([In] short Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

		/// <summary>
		/// Extends MSV's parameter list with optional Value and Code strings, both passed by
		/// reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809522)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string MEV([In] short Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Value, [Optional] [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Ind is the by-value argument here, and Pwr is required rather than optional.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809530)]
		void ResetInput([In] short Ind, [In] [Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// ValueLed is the only by-value argument; ValueBuzzer, Ind, Srv and Pwr are all required
		/// and passed by reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809538)]
		void SetLedPRX([In] short ValueLed, [In] [Out] ref short ValueBuzzer, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// Num_Inp is passed by value and Ind by reference, the reverse of ResetInput, where Ind is
		/// the by-value argument.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809546)]
		void ResetOneInput([In] short Num_Inp, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// Value is an input string, TimeOFF is a by-reference short, and Pwr is optional.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809554)]
		void WriteDSPBuzzer([MarshalAs(UnmanagedType.BStr)] [In] string Value, [In] [Out] ref short TimeOFF, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// Has the same layout as WriteDSPBuzzer, so the two differ only in DispId and slot.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809555)]
		void WriteDSPBackLight([MarshalAs(UnmanagedType.BStr)] [In] string Value, [In] [Out] ref short TimeOFF, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// Nine of its ten parameters are by reference, and several adjacent ones are all shorts;
		/// swapping two of them compiles silently, so named arguments are the surest way to call
		/// it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809556)]
		void DSPWriteMsg([MarshalAs(UnmanagedType.BStr)] [In] string Msg, [In] [Out] ref short Num_Line, [In] [Out] ref short LineMode, [In] [Out] ref short BuzzMode, [In] [Out] ref short BuzzTime, [In] [Out] ref short LedMode, [In] [Out] ref short LedTime, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// Only MsgL1 is input-only. MsgL2 and MsgL3 are by-reference strings, followed by the same
		/// mode and time shorts as DSPWriteMsg without Num_Line.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809557)]
		void DSPWrite3Msg([MarshalAs(UnmanagedType.BStr)] [In] string MsgL1, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string MsgL2, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string MsgL3, [In] [Out] ref short LineMode, [In] [Out] ref short BuzzMode, [In] [Out] ref short BuzzTime, [In] [Out] ref short LedMode, [In] [Out] ref short LedTime, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// Adds MsgL4 to the three-line form; the remaining shorts keep the same order.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809558)]
		void DSPWrite4Msg([MarshalAs(UnmanagedType.BStr)] [In] string MsgL1, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string MsgL2, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string MsgL3, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string MsgL4, [In] [Out] ref short LineMode, [In] [Out] ref short BuzzMode, [In] [Out] ref short BuzzTime, [In] [Out] ref short LedMode, [In] [Out] ref short LedTime, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// Ind is by value, Srv is by reference, and Pwr may be omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809559)]
		void ReadDisplay([In] short Ind, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// Button is a by-value short, Ind and Srv are by reference, and Pwr may be omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809567)]
		void ResetButtonDSP([In] short Button, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// Value is optional, so the call can be made with Command alone; the reply is a BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809584)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SysCnfAux([MarshalAs(UnmanagedType.BStr)] [In] string Command, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Value);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809585)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SysCnfPlc([MarshalAs(UnmanagedType.BStr)] [In] string Command, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Value);

		/// <summary>
		/// Name is input-only, and nothing is returned to the caller.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809586)]
		void ProcessName([MarshalAs(UnmanagedType.BStr)] [In] string Name);

		/// <summary>
		/// WordOut is a by-reference string rather than a number, so the caller passes it as text.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809594)]
		void SetAllOutput([MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string WordOut, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// Code is a by-value int; Value and Pwr may both be omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809595)]
		void SubCode([In] int Code, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Value, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809596)]
		void ReadLogCassaforte([In] short Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// CodeImp is by value. CardNum, level, the three strings and Timeframes are required
		/// by-reference arguments, Data1 and Data2 are optional ints, and the result is a BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809618)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string WriteCard([In] int CodeImp, [In] [Out] ref int CardNum, [In] [Out] ref short level, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string FlagControl, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string DateScad, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string HourScad, [In] [Out] ref short Timeframes, [Optional] [In] [Out] ref int Data1, [Optional] [In] [Out] ref int Data2);

		/// <summary>
		/// CodeB and LivB come after the optional Pwr, so supplying them positionally also requires
		/// supplying Pwr.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809627)]
		void WriteValidCode([In] int CodeA, [In] [Out] ref short LivA, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr, [Optional] [In] [Out] ref int CodeB, [Optional] [In] [Out] ref short LivB);

		/// <summary>
		/// Address is input-only and value1 and value2 are required. Code and value3 through Value8
		/// are optional, so callers who set only later values must name them.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809638)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string MDT([MarshalAs(UnmanagedType.BStr)] [In] string Address, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string value1, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string value2, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Code, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string value3, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Value4, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Value5, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Value6, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Value7, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Value8);

		/// <summary>
		/// Value is a by-value int here, and Pwr may be omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809647)]
		void SetOutPrx([In] int Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809662)]
		bool WY([MarshalAs(UnmanagedType.BStr)] [In] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Value, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Code);

		/// <summary>
		/// Takes a BSTR and returns a single byte, limited to 0 through 255.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809671)]
		byte ByteDecode([MarshalAs(UnmanagedType.BStr)] [In] string CodeByte);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809680)]
		void CommandScene([MarshalAs(UnmanagedType.BStr)] [In] string Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809681)]
		void ReadDimmer([In] short Ind, [In] [Out] ref short Srv);

		/// <summary>
		/// Register is passed by value, while Value, Ind and Srv are by reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809682)]
		void WriteDimmer([In] short Register, [In] [Out] ref short Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// Neither this method nor StartWorkstation takes arguments or returns a value; a failing
		/// HRESULT from the server surfaces in managed code as a COMException.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809691)]
		void StartServer();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809692)]
		void StartWorkstation();

		/// <summary>
		/// ISActive is a by-reference bool marshaled as a VARIANT_BOOL, and the int result is
		/// separate from it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809693)]
		int SerchApp([MarshalAs(UnmanagedType.BStr)] [In] string myName, [In] [Out] ref bool ISActive);

		/// <summary>
		/// lForm is marshaled by reference as an IDispatch pointer, so the object passed must be
		/// exposable to COM through IDispatch, and the server may replace the reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809719)]
		void LockMouse([MarshalAs(UnmanagedType.IDispatch)] [In] [Out] ref object lForm);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809720)]
		void UnlockMouse();

		/// <summary>
		/// Flag is a by-value short, Value is an optional by-reference string, and the result
		/// arrives as a VARIANT_BOOL.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809737)]
		bool Ext_Process_Flag([In] short Flag, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Value);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809746)]
		void WriteEnabledCnfDSP([MarshalAs(UnmanagedType.BStr)] [In] string Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809747)]
		void WriteDSPSetting([MarshalAs(UnmanagedType.BStr)] [In] string Code, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// Cmd is input-only, Id and Srv are by reference, and Value may be omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809756)]
		void MultimediaPlayer([MarshalAs(UnmanagedType.BStr)] [In] string Cmd, [In] [Out] ref short Id, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Value);

		/// <summary>
		/// key is a by-value short, and the four following strings are all required by-reference
		/// BSTRs.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809758)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string IntSyswin([In] short key, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string name1, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string name2, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string nameValue, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Value);

		/// <summary>
		/// CounterIn1, CounterIn2 and CounterIn3 share this exact signature, so they are told apart
		/// only by DispId and vtable slot.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809768)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string CounterIn1([In] short Ind, [In] [Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809769)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string CounterIn2([In] short Ind, [In] [Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809770)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string CounterIn3([In] short Ind, [In] [Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809771)]
		void ReadCounter([In] short Ind, [In] [Out] ref short Srv);

		/// <summary>
		/// Takes no input and returns a BSTR converted to a managed string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809772)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ObjVersion();

		/// <summary>
		/// DefaultParameterValue("") makes an omitted Value arrive as an empty string, while an
		/// omitted Code, which declares no default, gets its type's default.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809787)]
		int DTHP([MarshalAs(UnmanagedType.BStr)] [In] string Address, [In] [Out] ref short NumReg, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Value, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Code);

		/// <summary>
		/// Returns a Flag from the Drive_Xcomm namespace rather than a primitive, which is why that
		/// namespace is imported.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809788)]
		Flag HP_ReadIO([In] short Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

		/// <summary>
		/// When Value is omitted, the "*" declared by DefaultParameterValue is passed; Root, key,
		/// Section and nameValue are required by-reference arguments.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809798)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string XML([MarshalAs(UnmanagedType.BStr)] [In] string Registry, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Root, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string key, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Section, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string nameValue, [Optional] [DefaultParameterValue("*")] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Value);

		/// <summary>
		/// Buffer is a by-value int, and the result is a single-precision float.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809817)]
		float BufferCount([In] int Buffer, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

		/// <summary>
		/// The C# default is compiled into the parameter, so calling with no argument passes a
		/// Pause of 10.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809819)]
		void CallFilter([In] int Pause = 10);

		/// <summary>
		/// Index is by value, Ind and Srv are by reference, and Pwr may be omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809830)]
		void ReadDaikinMode([In] short Index, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// Value is a required by-reference string and there is no Pwr; the write counterpart below
		/// adds a required Pwr.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809841)]
		void HP_ReadConfiguration([In] int Command, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809842)]
		void HP_WriteConfiguration([In] int Command, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// DayWeek is by value, while Master, Node, Ind and Srv are by reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809843)]
		void HP_ReadChrono([In] short DayWeek, [In] [Out] ref short Master, [In] [Out] ref short Node, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

		/// <summary>
		/// Master is by value, followed by fourteen required by-reference shorts and a required
		/// Pwr; the eight Hour arguments are consecutive shorts, so the compiler cannot catch them
		/// being passed out of order.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809844)]
		void HP_WriteChrono([In] short Master, [In] [Out] ref short Node, [In] [Out] ref short Group, [In] [Out] ref short Hour1, [In] [Out] ref short Hour2, [In] [Out] ref short Hour3, [In] [Out] ref short Hour4, [In] [Out] ref short Hour5, [In] [Out] ref short Hour6, [In] [Out] ref short Hour7, [In] [Out] ref short Hour8, [In] [Out] ref short DayWeek, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// IS_Slave is a by-reference bool among the shorts, marshaled as a VARIANT_BOOL, and Pwr
		/// is required.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809845)]
		void ResetOneInputIO([In] short Num_Inp, [In] [Out] ref short MasterIO, [In] [Out] ref short SlaveIO, [In] [Out] ref bool IS_Slave, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// Mode is a by-value byte. Attended and Pwr may be omitted, and an omitted Pwr is sent as
		/// the empty string declared by DefaultParameterValue.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809856)]
		void DMX_SetValue([In] byte Mode, [In] [Out] ref short Channel, [In] [Out] ref short Value, [In] [Out] ref short Delay1, [In] [Out] ref short Delay2, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [In] [Out] ref bool Attended, [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// Mode is a by-value byte, and Channel, Ind and Srv are by reference; DMX_ReadDefaultValue
		/// below has the same layout.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809857)]
		void DMX_ReadValue([In] byte Mode, [In] [Out] ref short Channel, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809858)]
		void DMX_ReadDefaultValue([In] byte Mode, [In] [Out] ref short Channel, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

		/// <summary>
		/// Value here is a by-reference byte limited to 0 through 255, unlike the short Value in
		/// DMX_SetValue.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809859)]
		void DMX_WriteDefaultValue([In] byte Mode, [In] [Out] ref short Channel, [In] [Out] ref byte Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809860)]
		void DMX_Reset([In] short Ind, [In] [Out] ref short Srv, [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// Ind is a by-reference int in this pair, not a short. Data is a required by-reference
		/// string, and Pwr defaults to the empty string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809871)]
		void WriteValue([In] int XC_Code, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Data, [In] [Out] ref int Ind, [In] [Out] ref short Srv, [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809872)]
		void ReadValue([In] int XC_Code, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Data, [In] [Out] ref int Ind, [In] [Out] ref short Srv, [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// Takes a 32-bit int by value and returns a Flag.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809873)]
		Flag WordDecode([In] int WordValue);

		/// <summary>
		/// An omitted Master is sent as 5, from DefaultParameterValue((short)5), and Pwr may be
		/// omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809884)]
		void Enabled_Phone([MarshalAs(UnmanagedType.BStr)] [In] string NPhone, [In] [Out] ref short Activity, [In] [Out] ref int VAddress, [In] [Out] ref short Svr, [Optional] [DefaultParameterValue((short)5)] [In] [Out] ref short Master, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// MasterHP is an optional by-reference bool here, while CheckPhone, ReadPhone and
		/// DeleteAllPhone declare MasterHP as a short, so a variable cannot be shared between them.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809885)]
		void DeleteGsmLog([In] int Ind, [In] [Out] ref short Srv, [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr, [Optional] [In] [Out] ref bool MasterHP);

		/// <summary>
		/// An omitted NumLog is sent as 65535; since the parameter is an int that value fits,
		/// whereas it would overflow a short.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809886)]
		void ReadGsmLog([In] int Ind, [In] [Out] ref short Srv, [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr, [Optional] [In] [Out] ref bool MasterHP, [Optional] [DefaultParameterValue(65535)] [In] [Out] ref int NumLog);

		/// <summary>
		/// MasterHP is a short that is sent as 0 when omitted, and Ind is a by-reference int.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809887)]
		void CheckPhone([MarshalAs(UnmanagedType.BStr)] [In] string NPhone, [In] [Out] ref int Ind, [In] [Out] ref short Srv, [Optional] [DefaultParameterValue((short)0)] [In] [Out] ref short MasterHP);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809888)]
		void ReadPhone([In] int Ind, [In] [Out] ref short Srv, [Optional] [DefaultParameterValue((short)0)] [In] [Out] ref short MasterHP);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809889)]
		void DeleteAllPhone([In] int Ind, [In] [Out] ref short Srv, [Optional] [DefaultParameterValue((short)0)] [In] [Out] ref short MasterHP);

		/// <summary>
		/// Only NameFile is required; MyMonth is an optional byte, and MyYear and RootData are
		/// optional strings.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809890)]
		void Log_Show([MarshalAs(UnmanagedType.BStr)] [In] string NameFile, [Optional] [In] [Out] ref byte MyMonth, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string MyYear, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string RootData);

		/// <summary>
		/// Has the same shape as Send_SMS with an extra required Ind between Msg and Srv, so
		/// positional calls cannot be copied between them.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809898)]
		void Send_SMS_HP([MarshalAs(UnmanagedType.BStr)] [In] string PhoneNumber, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Msg, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// This method and IntegertoWord below both take a 32-bit int by value and return a 32-bit
		/// int.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809909)]
		int WordToInteger([In] int Valore);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809910)]
		int IntegertoWord([In] int Value);

		/// <summary>
		/// Adds TimeFrame between Activity and VAddress to the Enabled_Phone layout, and Master
		/// again defaults to 5.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809921)]
		void Enabled_PhonePass([MarshalAs(UnmanagedType.BStr)] [In] string NPhone, [In] [Out] ref short Activity, [In] [Out] ref short TimeFrame, [In] [Out] ref int VAddress, [In] [Out] ref short Svr, [Optional] [DefaultParameterValue((short)5)] [In] [Out] ref short Master, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// Ind is a by-reference int, and Pwr defaults to the empty string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809932)]
		void Read_Band([In] short NBand, [In] [Out] ref int Ind, [In] [Out] ref short Srv, [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// Follows the Set_Fasce layout, with StartHour and StopHour as the by-reference strings.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809933)]
		void Set_Band([In] short NBand, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string StartHour, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string StopHour, [In] [Out] ref short Address, [In] [Out] ref short Svr, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// Master is by value, while Line, Ballast, Value, Ind and Srv are by-reference shorts; Pwr
		/// defaults to the empty string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809944)]
		void DALI_OnOff_Ballast([In] short Master, [In] [Out] ref short Line, [In] [Out] ref short Ballast, [In] [Out] ref short Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809945)]
		void DALI_OnOff_Group([In] short Master, [In] [Out] ref short Line, [In] [Out] ref short Group, [In] [Out] ref short Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// level and Fade are by-reference bytes, so each is limited to 0 through 255.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809946)]
		void DALI_Dimmer_Ballast([In] short Master, [In] [Out] ref short Line, [In] [Out] ref short Ballast, [In] [Out] ref byte level, [In] [Out] ref byte Fade, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809947)]
		void DALI_Dimmer_Group([In] short Master, [In] [Out] ref short Line, [In] [Out] ref short Group, [In] [Out] ref byte level, [In] [Out] ref byte Fade, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// SceneL1 and SceneL2 are by-reference System.Array values marshaled as SAFEARRAYs; the
		/// server may replace either array, so callers should re-read the variables after the call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809948)]
		void DALI_Go_To_Scene([In] short Master, [In] [Out] ref Array SceneL1, [In] [Out] ref Array SceneL2, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809949)]
		void HP_ReadStatusDALI([In] short Ind, [In] [Out] ref short Srv);

		/// <summary>
		/// Every parameter, including Master, is by reference, unlike SendFillPacked, where Master
		/// is by value; the result is a BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809968)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string FillPacket([In] [Out] ref short Master, [In] [Out] ref short Node, [In] [Out] ref bool PacWrite, [In] [Out] ref int Cmd, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string subCmd);

		/// <summary>
		/// Value is a by-reference int, and Pwr defaults to the empty string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809979)]
		void Set_Digital_AV([In] short Master, [In] [Out] ref short Zone, [In] [Out] ref int Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809980)]
		void Read_Digital_AV([In] short Master, [In] [Out] ref short Zone, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

		/// <summary>
		/// Command comes before Value, and both are by reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809981)]
		void Set_Analog_AV([In] short Master, [In] [Out] ref short Zone, [In] [Out] ref short Command, [In] [Out] ref int Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809982)]
		void Read_Analog_AV([In] short Master, [In] [Out] ref short Zone, [In] [Out] ref short Command, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809983)]
		void Set_Scenery_AV([In] short Master, [In] [Out] ref short Scenery, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// IR_Command is a by-reference Array marshaled as a SAFEARRAY.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809984)]
		void IR_Command_AV([In] short Master, [In] [Out] ref Array IR_Command, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809995)]
		void Reset_AV([In] short Master, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// Returns an int from a short input like VirtualAddress, but also passes Master and Node
		/// by reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810011)]
		int VirtualCpu_Address([In] short CPU_Address, [In] [Out] ref short Master, [In] [Out] ref short Node, [In] [Out] ref short Srv);

		/// <summary>
		/// Value is an input-only optional string that defaults to empty, and Code is optional, so
		/// the method can be called with no arguments.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810014)]
		bool StandbySvr([Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [In] string Value, [Optional] [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810025)]
		void Status([In] short Ind, [In] [Out] ref short Srv);

		/// <summary>
		/// Register is a by-value int, Bit is a by-reference byte, and Value is a by-reference
		/// bool.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810041)]
		int WriteBit([In] int Register, [In] [Out] ref byte Bit, [In] [Out] ref bool Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Code);

		/// <summary>
		/// Cmd is a short here while FillPacket takes an int Cmd, so a value cannot move between
		/// them without conversion; an omitted Pwr is filled from the DefaultParameterValue string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810055)]
		void SendFillPacked([In] short Master, [In] [Out] ref short Node, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] ref short Cmd, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string subCmd, [In] [Out] ref bool SendWrite, [Optional] [DefaultParameterValue("pippo")] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810066)]
		void SendEnabled([In] short Master, [In] [Out] ref short Node, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// Attachment is sent as the empty string when omitted, while Pwr declares no default.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810084)]
		void Service_Email([MarshalAs(UnmanagedType.BStr)] [In] string Address, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Subject, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Msg, [In] [Out] ref short Srv, [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Attachment, [Optional] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810095)]
		void Read_BandPhonePass([In] short Master, [In] [Out] ref short NBand, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);

		/// <summary>
		/// The four time strings are consecutive by-reference BSTRs, so the compiler cannot catch
		/// them being passed out of order.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810096)]
		void Set_BandPhonePass([In] short Master, [In] [Out] ref short NBand, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string StartHour, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string StartMinute, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string StopHour, [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string StopMinute, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [In] [Out] ref string Pwr);
	}
}
