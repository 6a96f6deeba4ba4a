/*
 * Declares a managed binding to a COM interface, so .NET code can call a native component's
 * methods and its one property without any managed implementation. A COM object cast to this type
 * is reached through a runtime wrapper. Each call marshals strings as BSTRs, bool as VARIANT_BOOL,
 * object returns from VARIANTs and Array arguments as SAFEARRAYs. After the call, every [In][Out]
 * ref argument is copied back into the caller's variable. The interface keeps no managed state;
 * any state lives in the COM object behind it. Early-bound calls reach native slots by declaration
 * position, so the order of members here has to match the native interface.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace Drive_Xcomm
{
	/// <summary>
	/// The GUID is the interface identifier the runtime asks for when a COM object is cast to this
	/// type; if the object does not answer to it, the cast throws InvalidCastException. ComImport
	/// marks the interface as defined outside managed code, so nothing here implements it. FHidden
	/// only hides it from type-library browsers and does not change how calls are made.
	/// </summary>
	[Guid("34814F8E-037C-40B9-A52B-AE82723E8F83")]
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	public interface XComm___v80
	{
		/// <summary>
		/// Getter and setter share one dispatch identifier, as a COM property does: late-bound
		/// callers pass that identifier with a get or put flag, while early-bound calls use the two
		/// accessor slots below, getter first.
		/// </summary>
		[DispId(1745027072)]
		bool DisabledServer
		{
			// InternalCall leaves the body to the runtime, which forwards the call to the COM
			// object; the bool comes back as a VARIANT_BOOL, where 0 reads as false.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027072)]
			get;
			// The value given to the setter is sent as a VARIANT_BOOL: true becomes -1 and false
			// becomes 0.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027072)]
			[param: In]
			set;
		}

		/// <summary>
		/// NCard is the only one-way argument; Activity, VAddress, Svr, Pwr and Delay are all
		/// copied back, so a variable passed for any of them may hold a new value afterwards. Pwr
		/// and Delay are [Optional] with no default, so a caller who omits them gets default(T):
		/// null for Pwr and 0 for Delay.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809350)]
		void Enabled_Card([In] int NCard, [In][Out] ref short Activity, [In][Out] ref int VAddress, [In][Out] ref short Svr, [Optional][MarshalAs(UnmanagedType.BStr)][In][Out] ref string Pwr, [Optional][In][Out] ref short Delay);

		/// <summary>
		/// VAddress is an int passed by value, while Svr and the optional Pwr come back by
		/// reference; a null Pwr crosses as a null BSTR.
		/// </summary>
		[DispId(1610809351)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ReadCard([In] int VAddress, [In][Out] ref short Svr, [Optional][MarshalAs(UnmanagedType.BStr)][In][Out] ref string Pwr);

		/// <summary>
		/// With no arguments, the returned bool is the only result; because the method does not
		/// preserve its HRESULT signature, a failing HRESULT from the component is thrown as an
		/// exception instead of being reported as false.
		/// </summary>
		[DispId(1610809352)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool ConnectSRV();

		[DispId(1610809353)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool ConnectWS();

		/// <summary>
		/// PhoneNumber goes one way, but Msg, Srv and Pwr are [In][Out], so after the call the
		/// caller's Msg variable may refer to a different string built from the returned BSTR.
		/// Because the interface is ComImport, C# also accepts these ref arguments without ref; a
		/// temporary then receives the returned value and it is discarded.
		/// </summary>
		[DispId(1610809359)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Send_SMS([In][MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Same four-argument shape as Send_SMS, and none of the four is optional.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809360)]
		void Send_E_Mail([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[DispId(1610809361)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Send_Fax([In][MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// The result arrives as a VARIANT and is converted to an object: numbers come back boxed,
		/// text as string and an empty VARIANT as null, so callers test the runtime type before
		/// casting.
		/// </summary>
		[DispId(1610809367)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object LocalVoice([In][MarshalAs(UnmanagedType.BStr)] string Msg, [In][Out][Optional] ref short Voice);

		/// <summary>
		/// Same shape as LocalVoice; the optional Voice short is copied back after the call, and
		/// the returned VARIANT is converted the same way.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809368)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object VoiceOnTheNet([In][MarshalAs(UnmanagedType.BStr)] string Msg, [In][Out][Optional] ref short Voice);

		/// <summary>
		/// IP goes one way, while Port is a 32-bit int passed in and out; Srv may be omitted and
		/// then defaults to 0.
		/// </summary>
		[DispId(1610809375)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object WriteSocket([In][MarshalAs(UnmanagedType.BStr)] string IP, [In][Out] ref int Port, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [Optional][In][Out] ref short Srv);

		/// <summary>
		/// Pass is sent as a BSTR; the returned BSTR is copied into a new managed string and then
		/// freed by the marshaler.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809382)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SendPassword([In][MarshalAs(UnmanagedType.BStr)] string Pass);

		/// <summary>
		/// VAddress is a short here but an int in ReadCard and ReadLogCard, and Srv is a short here
		/// but an int in ReadLogCard and DeleteAllMemoryAux. Values must fit the width of each
		/// declaration: 40000 fits an int but not a short, whose range is -32768 to 32767.
		/// </summary>
		[DispId(1610809389)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ReadNumTransAux([In] short VAddress, [In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809390)]
		void ReadLogCard([In] int VAddress, [In][Out] ref int Srv);

		/// <summary>
		/// Unlike ReadCard, Pwr is required here, so every call must supply it.
		/// </summary>
		[DispId(1610809391)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DeleteAllMemoryAux([In] int VAddress, [In][Out] ref int Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// MaxSrv and MaxPlc take nothing and return a 16-bit value.
		/// </summary>
		[DispId(1610809399)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		short MaxSrv();

		[DispId(1610809400)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		short MaxPlc();

		/// <summary>
		/// Ind is passed by value, while Srv comes back by reference; the int is the method's
		/// return value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809401)]
		int PlcType([In] short Ind, [In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809402)]
		int DT([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out] ref bool ShortDt, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Value, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809403)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string WK0([In] short Address, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Value, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809406)]
		bool PLC_IN([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

		[DispId(1610809407)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool PLC_OUT([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

		[DispId(1610809410)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool WR([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Value, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Code);

		[DispId(1610809411)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int SV([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Value, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Code);

		[DispId(1610809412)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int EV([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

		[DispId(1610809413)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		string WK1([In] short Address, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Value, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809414)]
		bool MX([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809415)]
		bool MY([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Value, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Code);

		[DispId(1610809416)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool IH([In] short Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809417)]
		bool OH([In] short Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Value, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809420)]
		bool WL([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Value, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Code);

		/// <summary>
		/// ShortDt is an optional bool passed by reference, so it travels as a pointer to a
		/// VARIANT_BOOL; Value and Code are optional strings that the component can overwrite.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809421)]
		int LDT([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out] ref bool ShortDt, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Value, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Code);

		[DispId(1610809422)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool K0([In] short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Value, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Code);

		[DispId(1610809423)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool K1([In] short Ind, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Value, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Code);

		/// <summary>
		/// Point is the only required argument; Value and Code are optional BSTRs that can be
		/// written back, apart from the string the method returns.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809439)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string DataPoint([In][MarshalAs(UnmanagedType.BStr)] string Point, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Value, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Code);

		[DispId(1610809455)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		string Send_Log([In][MarshalAs(UnmanagedType.BStr)] string Msg);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809463)]
		short MaxEny();

		/// <summary>
		/// Ind goes one way as a short; Srv is copied back, and the string result is built from the
		/// returned BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809472)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string EnergyData([In] short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Here Value is the one-way required string and Code the optional in/out one.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809473)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string AuxEnergy([In][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Code);

		/// <summary>
		/// CPU_Address returns a short from a short Address, while VirtualAddress further down
		/// returns an int from a short.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809474)]
		short CPU_Address([In] short Address, [In][Out] ref short Srv);

		/// <summary>
		/// Num_card goes one way; level, Data and Ora are required and written back, and XData1 and
		/// XData2 may be omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809482)]
		short Local_card([In][MarshalAs(UnmanagedType.BStr)] string Num_card, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string level, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Data, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Ora, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string XData1, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string XData2);

		/// <summary>
		/// Set_Band declares the same parameter types in the same order, so the two are called
		/// identically.
		/// </summary>
		[DispId(1610809483)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Set_Fasce([In] short Num_Fascia, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Fine, [In][Out] ref short Address, [In][Out] ref short Svr, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Pwr);

		[DispId(1610809491)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Busy([In] int Code, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Data);

		/// <summary>
		/// NameFile goes one way here but is in/out in VideoCapture and MyVideo; Srv is optional in
		/// all three.
		/// </summary>
		[DispId(1610809492)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void FrameCapture([In][MarshalAs(UnmanagedType.BStr)] string NameFile, [Optional][In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809493)]
		void VideoCapture([In] short TimeRecorder, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In][Out][Optional] ref short Srv);

		/// <summary>
		/// Value is a one-way short, so SetUpperLimit and SetLowerLimit cannot express a limit
		/// outside -32768 to 32767.
		/// </summary>
		[DispId(1610809494)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetUpperLimit([In] short Value, [Optional][In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809495)]
		void SetLowerLimit([In] short Value, [Optional][In][Out] ref short Srv);

		[DispId(1610809496)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void MyVideo([In] int Destination, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string NameFile, [Optional][In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809502)]
		int VirtualAddress([In] short CPU_Address, [In][Out] ref short Srv);

		/// <summary>
		/// Process is an int passed by value, and the result is a 32-bit float.
		/// </summary>
		[DispId(1610809507)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		float TaskTime([In] int Process, [In][Out] ref short Srv);

		[DispId(1610809508)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		string SysCnf([In][MarshalAs(UnmanagedType.BStr)] string Command);

		/// <summary>
		/// Address goes one way as a short and the result is a BSTR; MEV takes the same first three
		/// arguments plus optional Value and Code.
		/// </summary>
		[DispId(1610809521)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string MSV([In] short Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(1610809522)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		string MEV([In] short Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Value, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Code);

		[DispId(1610809530)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ResetInput([In] short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Pwr);

		/// <summary>
		/// ValueLed goes one way while ValueBuzzer, although also a short, is copied back after the
		/// call.
		/// </summary>
		[DispId(1610809538)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetLedPRX([In] short ValueLed, [In][Out] ref short ValueBuzzer, [In][Out] ref short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Pwr);

		[DispId(1610809546)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ResetOneInput([In] short Num_Inp, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// WriteDSPBackLight declares exactly the same parameters in the same order.
		/// </summary>
		[DispId(1610809554)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void WriteDSPBuzzer([In][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out] ref short TimeOFF, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809555)]
		void WriteDSPBackLight([In][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out] ref short TimeOFF, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// The arguments are positional and the eight shorts are all in/out, so swapping two of
		/// them still compiles but sends each value to the wrong native parameter; only Pwr may be
		/// omitted.
		/// </summary>
		[DispId(1610809556)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DSPWriteMsg([In][MarshalAs(UnmanagedType.BStr)] string Msg, [In][Out] ref short Num_Line, [In][Out] ref short LineMode, [In][Out] ref short BuzzMode, [In][Out] ref short BuzzTime, [In][Out] ref short LedMode, [In][Out] ref short LedTime, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Pwr);

		/// <summary>
		/// MsgL1 goes one way while MsgL2 and MsgL3 are in/out; DSPWrite4Msg follows the same
		/// pattern with a fourth line.
		/// </summary>
		[DispId(1610809557)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DSPWrite3Msg([In][MarshalAs(UnmanagedType.BStr)] string MsgL1, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In][Out] ref short LineMode, [In][Out] ref short BuzzMode, [In][Out] ref short BuzzTime, [In][Out] ref short LedMode, [In][Out] ref short LedTime, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809558)]
		void DSPWrite4Msg([In][MarshalAs(UnmanagedType.BStr)] string MsgL1, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In][Out] ref short LineMode, [In][Out] ref short BuzzMode, [In][Out] ref short BuzzTime, [In][Out] ref short LedMode, [In][Out] ref short LedTime, [In][Out] ref short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809559)]
		void ReadDisplay([In] short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Pwr);

		[DispId(1610809567)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ResetButtonDSP([In] short Button, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Pwr);

		/// <summary>
		/// SysCnfAux and SysCnfPlc extend SysCnf's single Command argument with an optional Value
		/// string that can be written back.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809584)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SysCnfAux([In][MarshalAs(UnmanagedType.BStr)] string Command, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Value);

		[DispId(1610809585)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SysCnfPlc([In][MarshalAs(UnmanagedType.BStr)] string Command, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Value);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809586)]
		void ProcessName([In][MarshalAs(UnmanagedType.BStr)] string Name);

		/// <summary>
		/// WordOut is passed in and out, so the caller's variable may hold a different string after
		/// the call.
		/// </summary>
		[DispId(1610809594)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetAllOutput([In][Out][MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809595)]
		void SubCode([In] int Code, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Value, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809596)]
		void ReadLogCassaforte([In] short Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Pwr);

		/// <summary>
		/// CodeImp is the only one-way argument; Data1 and Data2 are optional ints that default to
		/// 0 when omitted. The returned string is separate from the values copied back.
		/// </summary>
		[DispId(1610809618)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string WriteCard([In] int CodeImp, [In][Out] ref int CardNum, [In][Out] ref short level, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In][Out] ref short Timeframes, [Optional][In][Out] ref int Data1, [Optional][In][Out] ref int Data2);

		/// <summary>
		/// CodeB and LivB follow the optional Pwr, so a C# caller who wants to pass CodeB without
		/// Pwr uses a named argument.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809627)]
		void WriteValidCode([In] int CodeA, [In][Out] ref short LivA, [In][Out] ref short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Pwr, [In][Out][Optional] ref int CodeB, [In][Out][Optional] ref short LivB);

		/// <summary>
		/// Twelve parameters: Address goes one way, value1 and value2 are required, and Code and
		/// value3 to Value8 are optional; C# named arguments must match this mixed casing exactly.
		/// </summary>
		[DispId(1610809638)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string MDT([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string value1, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string value2, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Code, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string value3, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Value4, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Value5, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Value6, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Value7, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Value8);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809647)]
		void SetOutPrx([In] int Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809662)]
		bool WY([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Value, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Code);

		/// <summary>
		/// The result is an unsigned byte, 0 to 255.
		/// </summary>
		[DispId(1610809671)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		byte ByteDecode([In][MarshalAs(UnmanagedType.BStr)] string CodeByte);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809680)]
		void CommandScene([In][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809681)]
		void ReadDimmer([In] short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Register goes one way while Value, Ind and Srv are copied back; ReadDimmer returns
		/// nothing, so any result there comes only through Srv.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809682)]
		void WriteDimmer([In] short Register, [In][Out] ref short Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Pwr);

		/// <summary>
		/// No arguments and no result; a failing HRESULT is thrown as an exception.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809691)]
		void StartServer();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809692)]
		void StartWorkstation();

		/// <summary>
		/// ISActive is an in/out bool, so it gives a second result beside the int return value.
		/// </summary>
		[DispId(1610809693)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int SerchApp([In][MarshalAs(UnmanagedType.BStr)] string myName, [In][Out] ref bool ISActive);

		/// <summary>
		/// lForm is handed to the component as an IDispatch pointer, and because it is passed by
		/// reference the variable may be replaced by the object the component returns.
		/// </summary>
		[DispId(1610809719)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void LockMouse([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object lForm);

		[DispId(1610809720)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void UnlockMouse();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809737)]
		bool Ext_Process_Flag([In] short Flag, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Value);

		[DispId(1610809746)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void WriteEnabledCnfDSP([In][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Pwr);

		[DispId(1610809747)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void WriteDSPSetting([In][MarshalAs(UnmanagedType.BStr)] string Code, [In][Out] ref short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809756)]
		void MultimediaPlayer([In][MarshalAs(UnmanagedType.BStr)] string Cmd, [In][Out] ref short Id, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Value);

		/// <summary>
		/// key goes one way, and the four required strings are all written back as well as the
		/// string that is returned.
		/// </summary>
		[DispId(1610809758)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		string IntSyswin([In] short key, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string name1, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string name2, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value);

		/// <summary>
		/// CounterIn1, CounterIn2 and CounterIn3 have identical signatures.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809768)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string CounterIn1([In] short Ind, [In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809769)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string CounterIn2([In] short Ind, [In][Out] ref short Srv);

		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809770)]
		string CounterIn3([In] short Ind, [In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809771)]
		void ReadCounter([In] short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Takes nothing and returns a string built from the returned BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809772)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ObjVersion();

		/// <summary>
		/// NumReg, Ind and Srv are shorts copied back; Value and Code may be omitted.
		/// </summary>
		[DispId(1610809787)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int DTHP([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short NumReg, [In][Out] ref short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional][DefaultParameterValue("")] ref string Value, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Code);

		[DispId(1610809788)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		Flag HP_ReadIO([In] short Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Value defaults to "*" when omitted, so a call that leaves it out sends the one-character
		/// string "*" rather than null; Root, key, Section and nameValue are required and written
		/// back.
		/// </summary>
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(1610809798)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		string XML([In][MarshalAs(UnmanagedType.BStr)] string Registry, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Root, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string key, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Section, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional][DefaultParameterValue("*")] ref string Value);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809817)]
		float BufferCount([In] int Buffer, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Pause uses ordinary C# default syntax, so CallFilter() sends 10; it is a one-way int,
		/// and the call returns nothing.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809819)]
		void CallFilter([In] int Pause = 10);

		[DispId(1610809830)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ReadDaikinMode([In] short Index, [In][Out] ref short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809841)]
		void HP_ReadConfiguration([In] int Command, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Value, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// The write form takes the same four arguments as HP_ReadConfiguration, plus a required
		/// Pwr.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809842)]
		void HP_WriteConfiguration([In] int Command, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809843)]
		void HP_ReadChrono([In] short DayWeek, [In][Out] ref short Master, [In][Out] ref short Node, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Fifteen parameters with none optional: Master is by value, then thirteen in/out shorts
		/// with Hour1 to Hour8 between Group and DayWeek, then Pwr.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809844)]
		void HP_WriteChrono([In] short Master, [In][Out] ref short Node, [In][Out] ref short Group, [In][Out] ref short Hour1, [In][Out] ref short Hour2, [In][Out] ref short Hour3, [In][Out] ref short Hour4, [In][Out] ref short Hour5, [In][Out] ref short Hour6, [In][Out] ref short Hour7, [In][Out] ref short Hour8, [In][Out] ref short DayWeek, [In][Out] ref short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Pwr);

		/// <summary>
		/// IS_Slave is an in/out bool, and every argument, Pwr included, is required.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809845)]
		void ResetOneInputIO([In] short Num_Inp, [In][Out] ref short MasterIO, [In][Out] ref short SlaveIO, [In][Out] ref bool IS_Slave, [In][Out] ref short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Pwr);

		/// <summary>
		/// Mode is a byte passed by value; Attended is an optional bool, and Pwr may also be
		/// omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809856)]
		void DMX_SetValue([In] byte Mode, [In][Out] ref short Channel, [In][Out] ref short Value, [In][Out] ref short Delay1, [In][Out] ref short Delay2, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional] ref bool Attended, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional][DefaultParameterValue("")] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809857)]
		void DMX_ReadValue([In] byte Mode, [In][Out] ref short Channel, [In][Out] ref short Ind, [In][Out] ref short Srv);

		[DispId(1610809858)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DMX_ReadDefaultValue([In] byte Mode, [In][Out] ref short Channel, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Value is a byte here, 0 to 255, while DMX_SetValue takes a short Value, so a value such
		/// as 300 can go to DMX_SetValue but not here.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809859)]
		void DMX_WriteDefaultValue([In] byte Mode, [In][Out] ref short Channel, [In][Out] ref byte Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional][DefaultParameterValue("")] ref string Pwr);

		[DispId(1610809860)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DMX_Reset([In] short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional][DefaultParameterValue("")] ref string Pwr);

		/// <summary>
		/// Ind is an int here and in ReadValue, while most methods declare it as short.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809871)]
		void WriteValue([In] int XC_Code, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Data, [In][Out] ref int Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional][DefaultParameterValue("")] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809872)]
		void ReadValue([In] int XC_Code, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Data, [In][Out] ref int Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional][DefaultParameterValue("")] ref string Pwr);

		/// <summary>
		/// Takes an int and returns the same Flag type that HP_ReadIO returns.
		/// </summary>
		[DispId(1610809873)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		Flag WordDecode([In] int WordValue);

		/// <summary>
		/// Master defaults to 5 when omitted, so a call passing only NPhone, Activity, VAddress and
		/// Svr sends Master = 5 and a null Pwr.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809884)]
		void Enabled_Phone([In][MarshalAs(UnmanagedType.BStr)] string NPhone, [In][Out] ref short Activity, [In][Out] ref int VAddress, [In][Out] ref short Svr, [Optional][In][Out][DefaultParameterValue((short)5)] ref short Master, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Pwr);

		[DispId(1610809885)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DeleteGsmLog([In] int Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional][DefaultParameterValue("")] ref string Pwr, [In][Out][Optional] ref bool MasterHP);

		/// <summary>
		/// NumLog defaults to 65535 when omitted. MasterHP is an optional bool here and in
		/// DeleteGsmLog, but an optional short defaulting to 0 in CheckPhone, ReadPhone and
		/// DeleteAllPhone.
		/// </summary>
		[DispId(1610809886)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ReadGsmLog([In] int Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional][DefaultParameterValue("")] ref string Pwr, [In][Out][Optional] ref bool MasterHP, [In][Out][Optional][DefaultParameterValue(65535)] ref int NumLog);

		[DispId(1610809887)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CheckPhone([In][MarshalAs(UnmanagedType.BStr)] string NPhone, [In][Out] ref int Ind, [In][Out] ref short Srv, [Optional][In][Out][DefaultParameterValue((short)0)] ref short MasterHP);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809888)]
		void ReadPhone([In] int Ind, [In][Out] ref short Srv, [Optional][In][Out][DefaultParameterValue((short)0)] ref short MasterHP);

		[DispId(1610809889)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DeleteAllPhone([In] int Ind, [In][Out] ref short Srv, [Optional][In][Out][DefaultParameterValue((short)0)] ref short MasterHP);

		[DispId(1610809890)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Log_Show([In][MarshalAs(UnmanagedType.BStr)] string NameFile, [In][Out][Optional] ref byte MyMonth, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string MyYear, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string RootData);

		/// <summary>
		/// Same arguments as Send_SMS, with Ind added before Srv.
		/// </summary>
		[DispId(1610809898)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Send_SMS_HP([In][MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Both take and return a 32-bit int; the parameter is Valore here and Value in
		/// IntegertoWord, which matters to callers using named arguments.
		/// </summary>
		[DispId(1610809909)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int WordToInteger([In] int Valore);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809910)]
		int IntegertoWord([In] int Value);

		/// <summary>
		/// Same as Enabled_Phone with TimeFrame inserted after Activity, so every later positional
		/// argument moves by one; Master again defaults to 5.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809921)]
		void Enabled_PhonePass([In][MarshalAs(UnmanagedType.BStr)] string NPhone, [In][Out] ref short Activity, [In][Out] ref short TimeFrame, [In][Out] ref int VAddress, [In][Out] ref short Svr, [Optional][In][Out][DefaultParameterValue((short)5)] ref short Master, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Pwr);

		[DispId(1610809932)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Read_Band([In] short NBand, [In][Out] ref int Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional][DefaultParameterValue("")] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809933)]
		void Set_Band([In] short NBand, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In][Out] ref short Address, [In][Out] ref short Svr, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Pwr);

		[DispId(1610809944)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DALI_OnOff_Ballast([In] short Master, [In][Out] ref short Line, [In][Out] ref short Ballast, [In][Out] ref short Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional][DefaultParameterValue("")] ref string Pwr);

		[DispId(1610809945)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DALI_OnOff_Group([In] short Master, [In][Out] ref short Line, [In][Out] ref short Group, [In][Out] ref short Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional][DefaultParameterValue("")] ref string Pwr);

		/// <summary>
		/// level and Fade are bytes, 0 to 255, in both dimmer calls, while Value in the on/off
		/// calls is a short.
		/// </summary>
		[DispId(1610809946)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DALI_Dimmer_Ballast([In] short Master, [In][Out] ref short Line, [In][Out] ref short Ballast, [In][Out] ref byte level, [In][Out] ref byte Fade, [In][Out] ref short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional][DefaultParameterValue("")] ref string Pwr);

		[DispId(1610809947)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DALI_Dimmer_Group([In] short Master, [In][Out] ref short Line, [In][Out] ref short Group, [In][Out] ref byte level, [In][Out] ref byte Fade, [In][Out] ref short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional][DefaultParameterValue("")] ref string Pwr);

		/// <summary>
		/// SceneL1 and SceneL2 are System.Array values passed by reference, so they travel as
		/// SAFEARRAYs and the component can return different arrays; IR_Command_AV passes
		/// IR_Command the same way.
		/// </summary>
		[DispId(1610809948)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DALI_Go_To_Scene([In] short Master, [In][Out] ref Array SceneL1, [In][Out] ref Array SceneL2, [In][Out] ref short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional][DefaultParameterValue("")] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809949)]
		void HP_ReadStatusDALI([In] short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// All five arguments are by reference. Cmd is an int here but a short in SendFillPacked,
		/// so values passed between the two must fit in -32768 to 32767.
		/// </summary>
		[DispId(1610809968)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		string FillPacket([In][Out] ref short Master, [In][Out] ref short Node, [In][Out] ref bool PacWrite, [In][Out] ref int Cmd, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string subCmd);

		[DispId(1610809979)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Set_Digital_AV([In] short Master, [In][Out] ref short Zone, [In][Out] ref int Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[DispId(1610809980)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Read_Digital_AV([In] short Master, [In][Out] ref short Zone, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Value is an int in both AV setters, while Read_Digital_AV and Read_Analog_AV drop Value
		/// and Pwr.
		/// </summary>
		[DispId(1610809981)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Set_Analog_AV([In] short Master, [In][Out] ref short Zone, [In][Out] ref short Command, [In][Out] ref int Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] [DefaultParameterValue("")] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809982)]
		void Read_Analog_AV([In] short Master, [In][Out] ref short Zone, [In][Out] ref short Command, [In][Out] ref short Ind, [In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809983)]
		void Set_Scenery_AV([In] short Master, [In][Out] ref short Scenery, [In][Out] ref short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] [DefaultParameterValue("")] ref string Pwr);

		[DispId(1610809984)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void IR_Command_AV([In] short Master, [In][Out] ref Array IR_Command, [In][Out] ref short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] [DefaultParameterValue("")] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809995)]
		void Reset_AV([In] short Master, [In][Out] ref short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] [DefaultParameterValue("")] ref string Pwr);

		/// <summary>
		/// Master and Node are copied back alongside Srv, and the result is an int.
		/// </summary>
		[DispId(1610810011)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int VirtualCpu_Address([In] short CPU_Address, [In][Out] ref short Master, [In][Out] ref short Node, [In][Out] ref short Srv);

		/// <summary>
		/// Value is an optional string passed by value rather than by reference, so only Code can
		/// come back from the call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810014)]
		bool StandbySvr([Optional][MarshalAs(UnmanagedType.BStr)][In][DefaultParameterValue("")] string Value, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Code);

		[DispId(1610810025)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Status([In] short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Bit is a byte and Value a bool, both passed in and out.
		/// </summary>
		[DispId(1610810041)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int WriteBit([In] int Register, [In][Out] ref byte Bit, [In][Out] ref bool Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string Code);

		/// <summary>
		/// Pwr has a non-empty default literal, so omitting it sends that literal rather than null.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810055)]
		void SendFillPacked([In] short Master, [In][Out] ref short Node, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out] ref short Cmd, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string subCmd, [In][Out] ref bool SendWrite, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional][DefaultParameterValue("pippo")] ref string Pwr);

		[DispId(1610810066)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SendEnabled([In] short Master, [In][Out] ref short Node, [In][Out] ref short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional][DefaultParameterValue("")] ref string Pwr);

		/// <summary>
		/// Subject and Msg are required and written back; Attachment and Pwr may be omitted.
		/// </summary>
		[DispId(1610810084)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Service_Email([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Subject, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("")] ref string Attachment, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional] ref string Pwr);

		[DispId(1610810095)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Read_BandPhonePass([In] short Master, [In][Out] ref short NBand, [In][Out] ref short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional][DefaultParameterValue("")] ref string Pwr);

		/// <summary>
		/// Each time is split into separate hour and minute strings, unlike the StartHour and
		/// StopHour pair in Set_Band.
		/// </summary>
		[DispId(1610810096)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Set_BandPhonePass([In] short Master, [In][Out] ref short NBand, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In][Out] ref short Ind, [In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out][Optional][DefaultParameterValue("")] ref string Pwr);
	}
}
