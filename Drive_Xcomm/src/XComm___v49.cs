/*
 * Declares the managed view of a native COM interface, so calls made through it are forwarded by
 * the runtime's interop layer to a separate COM server. None of the members has a managed body.
 * Each member carries the id that late-bound IDispatch calls use. The interface is treated as
 * dual, so the declaration order must also match the server's vtable. Strings cross as BSTRs, and
 * most arguments are by-reference in/out values, so the server both reads what the caller passes
 * and can write new values back into the caller's variables.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace Drive_Xcomm
{
	/// <summary>
	/// The GUID is the interface id passed to QueryInterface when a COM object is cast to this
	/// type; if the server does not answer to it, the cast throws InvalidCastException. ComImport
	/// makes the runtime treat the interface as defined by COM, and TypeLibType(16) is the
	/// TypeLibTypeFlags.FHidden flag. With no InterfaceType attribute the interface is dual, so
	/// each member below maps to a vtable slot in order: adding, removing or reordering a member
	/// shifts every later slot, and early-bound calls then reach the wrong server method.
	/// </summary>
	[Guid("00B245FB-87B6-4710-9F90-3F354DC2F2D0")]
	[TypeLibType(16)]
	[ComImport]
	public interface XComm___v49
	{
		/// <summary>
		/// The getter and setter share one DispId, as IDispatch properties do: the server tells a
		/// get from a put by the invoke flag, not by the id. In a COM interface a bool crosses as
		/// VARIANT_BOOL, where true is -1 and false is 0, and the runtime converts in both
		/// directions.
		/// </summary>
		[DispId(1745027072)]
		bool DisabledServer
		{
			// InternalCall marks an accessor with no managed body; the runtime routes the call
			// through the COM wrapper. The accessors take their slots in this order, so they must
			// stay as declared.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027072)]
			get;
			// [param: In] applies to the setter's implicit value parameter, so the new flag is
			// passed to the server and never copied back.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027072)]
			[param: In]
			set;
		}
		/// <summary>
		/// NCard goes by value, so the server gets a copy and the caller's variable cannot change.
		/// The other five are by reference: after the call, Activity, VAddress, Svr, Pwr and Delay
		/// hold whatever the server wrote. Because they are also [In], each should hold a
		/// meaningful value before the call. Pwr and Delay are optional and may be omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809350)]
		void Enabled_Card([In] int NCard, [In] [Out] ref short Activity, [In] [Out] ref int VAddress, [In] [Out] ref short Svr, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In] [Out] [Optional] ref short Delay);

		/// <summary>
		/// On a ComImport interface, C# lets a caller drop the ref keyword and pass a literal such
		/// as 0 for Svr. The compiler then passes a temporary, so any value the server writes back
		/// is lost. A caller who needs Svr or Pwr afterwards must pass its own variable with ref.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809351)]
		void ReadCard([In] int VAddress, [In] [Out] ref short Svr, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// The interface has no PreserveSig, so a failing HRESULT from the server is raised as an
		/// exception and is not turned into false. A false result therefore means the call
		/// succeeded and the server returned false.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809352)]
		bool ConnectSRV();

		/// <summary>
		/// Takes no arguments. The result follows the same rule as ConnectSRV: exceptions carry
		/// failures, and the bool carries the server's answer.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809353)]
		bool ConnectWS();

		/// <summary>
		/// PhoneNumber is the only by-value string, so the server cannot change it. Msg, Srv and
		/// Pwr are in/out, so if the server replaces the message BSTR, the caller's string variable
		/// refers to the new text afterwards. None of the four is optional here, unlike most Pwr
		/// parameters further down.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809359)]
		void Send_SMS([In] [MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In] [Out] ref short Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Has the same parameter shape as Send_SMS and Send_Fax; only the DispId and vtable slot
		/// differ. Calling the wrong one of the three still compiles, so the member name is the
		/// only guard.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809360)]
		void Send_E_Mail([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In] [Out] ref short Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Uses the same four-argument pattern as Send_SMS: FaxNumber goes by value, and Msg, Srv
		/// and Pwr can all be rewritten by the server.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809361)]
		void Send_Fax([In] [MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In] [Out] ref short Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// MarshalAs Struct on an object return means the server returns a VARIANT. The runtime
		/// converts it to a boxed value, a string or another object, and to null when the VARIANT
		/// is empty. Callers should test the runtime type before casting.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809367)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object LocalVoice([In] [MarshalAs(UnmanagedType.BStr)] string Msg, [In] [Out] [Optional] ref short Voice);

		/// <summary>
		/// Has the same shape as LocalVoice: one by-value message, an optional in/out Voice, and a
		/// VARIANT result whose .NET type is fixed only when the call runs.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809368)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object VoiceOnTheNet([In] [MarshalAs(UnmanagedType.BStr)] string Msg, [In] [Out] [Optional] ref short Voice);

		/// <summary>
		/// Port is ref int and Msg is ref string, so the server can rewrite both; Srv is optional.
		/// The result is again a VARIANT converted to object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809375)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object WriteSocket([In] [MarshalAs(UnmanagedType.BStr)] string IP, [In] [Out] ref int Port, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In] [Out] [Optional] ref short Srv);

		/// <summary>
		/// Takes one BSTR in and returns one BSTR. The marshaler copies the returned BSTR into a
		/// managed string and frees the native one, so the caller holds no native memory
		/// afterwards.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809382)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SendPassword([In] [MarshalAs(UnmanagedType.BStr)] string Pass);

		/// <summary>
		/// VAddress is short here, while ReadCard and ReadLogCard take an int VAddress. A caller
		/// holding an int must cast it, and only values from -32768 to 32767 survive: 40000 cast to
		/// short becomes -25536.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809389)]
		void ReadNumTransAux([In] short VAddress, [In] [Out] ref short Srv);

		/// <summary>
		/// Srv is int here, not short as in most members. A ref argument must match the parameter
		/// type exactly, so a short variable used elsewhere cannot be passed.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809390)]
		void ReadLogCard([In] int VAddress, [In] [Out] ref int Srv);

		/// <summary>
		/// Also takes an int Srv, and its Pwr is required, not optional, so all three arguments
		/// must be supplied.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809391)]
		void DeleteAllMemoryAux([In] int VAddress, [In] [Out] ref int Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Returns a 16-bit short and takes no arguments. MaxPlc and MaxEny have the same shape.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809399)]
		short MaxSrv();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809400)]
		short MaxPlc();

		/// <summary>
		/// Ind goes by value and Srv comes back through ref. The int result is produced by the
		/// server.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809401)]
		int PlcType([In] short Ind, [In] [Out] ref short Srv);

		/// <summary>
		/// The address string, in/out Ind and Srv, then optional Value and Code form a pattern
		/// repeated by WR, SV, MY, WL and WY. This member and LDT add an optional ref bool ShortDt
		/// before Value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809402)]
		int DT([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] ref bool ShortDt, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Takes a short Address rather than a string and returns a BSTR. WK1 below has the same
		/// shape without Srv.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809403)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string WK0([In] short Address, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// PLC_IN and PLC_OUT have identical signatures, differing only in DispId and slot, and
		/// both return a bool from the server.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809406)]
		bool PLC_IN([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809407)]
		bool PLC_OUT([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

		/// <summary>
		/// Follows the DT argument pattern without ShortDt and returns a bool instead of an int.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809410)]
		bool WR([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Has the same argument list as WR but returns an int, so the two cannot stand in for each
		/// other at a call site.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809411)]
		int SV([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Takes only the address string with in/out Ind and Srv; there are no optional arguments.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809412)]
		int EV([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

		/// <summary>
		/// Unlike WK0, it has no Srv parameter at all, so the server receives only the short
		/// Address and the two optional strings.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809413)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string WK1([In] short Address, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// MX takes just the address plus Ind and Srv; MY below adds the optional Value and Code.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809414)]
		bool MX([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809415)]
		bool MY([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// IH and OH take a short Address, while MX and MY take a string address. They are not
		/// interchangeable even though they return bool in the same way.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809416)]
		bool IH([In] short Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809417)]
		bool OH([In] short Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Has the same signature as WR and WY; only the DispId and slot tell them apart.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809420)]
		bool WL([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Has the same parameter list and int return as DT, including the optional ref bool
		/// ShortDt.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809421)]
		int LDT([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] ref bool ShortDt, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// K0 passes Srv by reference; K1 below omits it, matching the WK0 and WK1 split.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809422)]
		bool K0([In] short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809423)]
		bool K1([In] short Ind, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Takes one by-value Point string and optional in/out Value and Code, and returns a BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809439)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string DataPoint([In] [MarshalAs(UnmanagedType.BStr)] string Point, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809455)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string Send_Log([In] [MarshalAs(UnmanagedType.BStr)] string Msg);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809463)]
		short MaxEny();

		/// <summary>
		/// Ind goes in by value and Srv is written back; the data comes back as the BSTR result.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809472)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string EnergyData([In] short Ind, [In] [Out] ref short Srv);

		/// <summary>
		/// Value is the by-value first argument and Ind is passed by reference, which is the
		/// reverse of EnergyData, where Ind goes by value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809473)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string AuxEnergy([In] [MarshalAs(UnmanagedType.BStr)] string Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Takes and returns a short. VirtualAddress below takes a short of the same name and
		/// returns an int, and VirtualCpu_Address adds Master and Node as outputs.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809474)]
		short CPU_Address([In] short Address, [In] [Out] ref short Srv);

		/// <summary>
		/// Four strings are required and in/out, and XData1 and XData2 are optional. The short
		/// result comes from the server.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809482)]
		short Local_card([In] [MarshalAs(UnmanagedType.BStr)] string Num_card, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string level, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Data, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Ora, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string XData1, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string XData2);

		/// <summary>
		/// Has the same shape as Set_Band: a short index, two in/out strings, in/out Address and
		/// Svr, and an optional Pwr.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809483)]
		void Set_Fasce([In] short Num_Fascia, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Fine, [In] [Out] ref short Address, [In] [Out] ref short Svr, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Code is an int passed by value; Data is an optional string the server may fill.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809491)]
		void Busy([In] int Code, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Data);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809492)]
		void FrameCapture([In] [MarshalAs(UnmanagedType.BStr)] string NameFile, [In] [Out] [Optional] ref short Srv);

		/// <summary>
		/// NameFile is by reference, so the server can replace the file name and the caller sees
		/// the new string after the call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809493)]
		void VideoCapture([In] short TimeRecorder, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In] [Out] [Optional] ref short Srv);

		/// <summary>
		/// SetUpperLimit and SetLowerLimit share one shape: a short by value and an optional Srv.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809494)]
		void SetUpperLimit([In] short Value, [In] [Out] [Optional] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809495)]
		void SetLowerLimit([In] short Value, [In] [Out] [Optional] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809496)]
		void MyVideo([In] int Destination, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In] [Out] [Optional] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809502)]
		int VirtualAddress([In] short CPU_Address, [In] [Out] ref short Srv);

		/// <summary>
		/// Returns a float, a 4-byte single, so values keep about seven significant digits.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809507)]
		float TaskTime([In] int Process, [In] [Out] ref short Srv);

		/// <summary>
		/// SysCnf takes one command and returns a BSTR. SysCnfAux and SysCnfPlc add an optional
		/// in/out Value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809508)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SysCnf([In] [MarshalAs(UnmanagedType.BStr)] string Command);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809521)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string MSV([In] short Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

		/// <summary>
		/// MEV extends MSV with optional Value and Code; both return a BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809522)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string MEV([In] short Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Pwr is required here, where many later members mark it optional.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809530)]
		void ResetInput([In] short Ind, [In] [Out] ref short Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// ValueLed goes by value; ValueBuzzer, Ind, Srv and Pwr are all in/out.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809538)]
		void SetLedPRX([In] short ValueLed, [In] [Out] ref short ValueBuzzer, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809546)]
		void ResetOneInput([In] short Num_Inp, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// WriteDSPBuzzer and WriteDSPBackLight share a signature in which Value is a string and
		/// TimeOFF a short.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809554)]
		void WriteDSPBuzzer([In] [MarshalAs(UnmanagedType.BStr)] string Value, [In] [Out] ref short TimeOFF, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809555)]
		void WriteDSPBackLight([In] [MarshalAs(UnmanagedType.BStr)] string Value, [In] [Out] ref short TimeOFF, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Ten positional arguments, six of them short in a row. Swapping two of LineMode,
		/// BuzzMode, BuzzTime, LedMode and LedTime still compiles, so named arguments make the
		/// order explicit at the call site.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809556)]
		void DSPWriteMsg([In] [MarshalAs(UnmanagedType.BStr)] string Msg, [In] [Out] ref short Num_Line, [In] [Out] ref short LineMode, [In] [Out] ref short BuzzMode, [In] [Out] ref short BuzzTime, [In] [Out] ref short LedMode, [In] [Out] ref short LedTime, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// DSPWrite3Msg and DSPWrite4Msg take the message lines first and then the same five short
		/// settings in the same order as DSPWriteMsg, without Num_Line.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809557)]
		void DSPWrite3Msg([In] [MarshalAs(UnmanagedType.BStr)] string MsgL1, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In] [Out] ref short LineMode, [In] [Out] ref short BuzzMode, [In] [Out] ref short BuzzTime, [In] [Out] ref short LedMode, [In] [Out] ref short LedTime, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809558)]
		void DSPWrite4Msg([In] [MarshalAs(UnmanagedType.BStr)] string MsgL1, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In] [Out] ref short LineMode, [In] [Out] ref short BuzzMode, [In] [Out] ref short BuzzTime, [In] [Out] ref short LedMode, [In] [Out] ref short LedTime, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809559)]
		void ReadDisplay([In] short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Button goes by value; Ind and Srv come back by reference, and Pwr is optional.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809567)]
		void ResetButtonDSP([In] short Button, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809584)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SysCnfAux([In] [MarshalAs(UnmanagedType.BStr)] string Command, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809585)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SysCnfPlc([In] [MarshalAs(UnmanagedType.BStr)] string Command, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809586)]
		void ProcessName([In] [MarshalAs(UnmanagedType.BStr)] string Name);

		/// <summary>
		/// WordOut is the first argument and is in/out, so the server can rewrite the string it was
		/// given.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809594)]
		void SetAllOutput([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Code is an int by value; Value and Pwr are both optional in/out strings.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809595)]
		void SubCode([In] int Code, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809596)]
		void ReadLogCassaforte([In] short Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Nine arguments of mixed types: CardNum and the optional Data1 and Data2 are int, while
		/// level and Timeframes are short. Each ref argument must be a variable of exactly that
		/// type.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809618)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string WriteCard([In] int CodeImp, [In] [Out] ref int CardNum, [In] [Out] ref short level, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In] [Out] ref short Timeframes, [In] [Out] [Optional] ref int Data1, [In] [Out] [Optional] ref int Data2);

		/// <summary>
		/// CodeA and LivA are required; CodeB and LivB are optional and come after Pwr, so
		/// supplying CodeB positionally requires Pwr as well.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809627)]
		void WriteValidCode([In] int CodeA, [In] [Out] ref short LivA, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In] [Out] [Optional] ref int CodeB, [In] [Out] [Optional] ref short LivB);

		/// <summary>
		/// Thirteen arguments: value1 and value2 are required in/out strings, and Code and value3
		/// through Value8 are optional. The result is a BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809638)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string MDT([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string value1, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string value2, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string value3, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value4, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value5, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value6, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value7, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value8);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809647)]
		void SetOutPrx([In] int Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809662)]
		bool WY([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Returns a byte, so any result lies from 0 to 255.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809671)]
		byte ByteDecode([In] [MarshalAs(UnmanagedType.BStr)] string CodeByte);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809680)]
		void CommandScene([In] [MarshalAs(UnmanagedType.BStr)] string Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// ReadDimmer takes Ind by value; WriteDimmer below takes Register by value and passes
		/// Value, Ind and Srv by reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809681)]
		void ReadDimmer([In] short Ind, [In] [Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809682)]
		void WriteDimmer([In] short Register, [In] [Out] ref short Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// StartServer and StartWorkstation take no arguments and return nothing, so failures reach
		/// the caller only as exceptions.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809691)]
		void StartServer();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809692)]
		void StartWorkstation();

		/// <summary>
		/// ISActive is a ref bool marshaled as VARIANT_BOOL; the server sets it, and the int result
		/// comes back separately.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809693)]
		int SerchApp([In] [MarshalAs(UnmanagedType.BStr)] string myName, [In] [Out] ref bool ISActive);

		/// <summary>
		/// lForm is a ref object marshaled as IDispatch. A managed object passed here is exposed to
		/// the server through a COM-callable wrapper, and if the server writes back a different
		/// object, lForm refers to it after the call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809719)]
		void LockMouse([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object lForm);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809720)]
		void UnlockMouse();

		/// <summary>
		/// Flag is a short by value and Srv comes back by reference; the optional Value string may
		/// be read and rewritten.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809737)]
		bool Ext_Process_Flag([In] short Flag, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809746)]
		void WriteEnabledCnfDSP([In] [MarshalAs(UnmanagedType.BStr)] string Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809747)]
		void WriteDSPSetting([In] [MarshalAs(UnmanagedType.BStr)] string Code, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Cmd is a by-value string, Id and Srv are short in/out, and Value is optional.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809756)]
		void MultimediaPlayer([In] [MarshalAs(UnmanagedType.BStr)] string Cmd, [In] [Out] ref short Id, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Value);

		/// <summary>
		/// All four name and value strings after the short key are required and in/out; the BSTR
		/// result is separate from them.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809758)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string IntSyswin([In] short key, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string name1, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string name2, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Value);

		/// <summary>
		/// CounterIn1, CounterIn2 and CounterIn3 have identical signatures; only their DispIds and
		/// slots differ.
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

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809772)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ObjVersion();

		/// <summary>
		/// Value has a declared default, so omitting it passes that string, while Code is only
		/// [Optional]. NumReg sits between Address and Ind, unlike DT.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809787)]
		int DTHP([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short NumReg, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Returns Flag, the same type WordDecode returns; the marshaler converts the server's
		/// return value to it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809788)]
		Flag HP_ReadIO([In] short Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

		/// <summary>
		/// Five strings are required. When the caller omits Value, the DefaultParameterValue of "*"
		/// is passed to the server.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809798)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string XML([In] [MarshalAs(UnmanagedType.BStr)] string Registry, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Root, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string key, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Section, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In] [Out] [Optional] [DefaultParameterValue("*")] [MarshalAs(UnmanagedType.BStr)] ref string Value);

		/// <summary>
		/// Buffer is an int by value, and the count comes back as a 4-byte float.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809817)]
		float BufferCount([In] int Buffer, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

		/// <summary>
		/// The C# default of 10 is stored in metadata and copied into each call site when it is
		/// compiled. Changing it here affects only callers that are recompiled.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809819)]
		void CallFilter([In] int Pause = 10);

		/// <summary>
		/// Index goes by value while Ind and Srv are in/out; Pwr is optional.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809830)]
		void ReadDaikinMode([In] short Index, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Value is a required in/out string. HP_WriteConfiguration below has the same shape plus a
		/// required Pwr.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809841)]
		void HP_ReadConfiguration([In] int Command, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809842)]
		void HP_WriteConfiguration([In] int Command, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809843)]
		void HP_ReadChrono([In] short DayWeek, [In] [Out] ref short Master, [In] [Out] ref short Node, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

		/// <summary>
		/// Fifteen positional arguments, including Hour1 through Hour8 as consecutive shorts. A
		/// shifted argument is not caught by the compiler.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809844)]
		void HP_WriteChrono([In] short Master, [In] [Out] ref short Node, [In] [Out] ref short Group, [In] [Out] ref short Hour1, [In] [Out] ref short Hour2, [In] [Out] ref short Hour3, [In] [Out] ref short Hour4, [In] [Out] ref short Hour5, [In] [Out] ref short Hour6, [In] [Out] ref short Hour7, [In] [Out] ref short Hour8, [In] [Out] ref short DayWeek, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Extends ResetOneInput with in/out MasterIO, SlaveIO and the ref bool IS_Slave, and makes
		/// Pwr required.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809845)]
		void ResetOneInputIO([In] short Num_Inp, [In] [Out] ref short MasterIO, [In] [Out] ref short SlaveIO, [In] [Out] ref bool IS_Slave, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Mode is a byte by value. Value is a ref short here, whereas DMX_WriteDefaultValue below
		/// takes a ref byte Value, so the two cannot share a variable.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809856)]
		void DMX_SetValue([In] byte Mode, [In] [Out] ref short Channel, [In] [Out] ref short Value, [In] [Out] ref short Delay1, [In] [Out] ref short Delay2, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] ref bool Attended, [In] [Out] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809857)]
		void DMX_ReadValue([In] byte Mode, [In] [Out] ref short Channel, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809858)]
		void DMX_ReadDefaultValue([In] byte Mode, [In] [Out] ref short Channel, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

		/// <summary>
		/// Value is a ref byte, limited to 0 to 255. Pwr defaults to an empty string when omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809859)]
		void DMX_WriteDefaultValue([In] byte Mode, [In] [Out] ref short Channel, [In] [Out] ref byte Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809860)]
		void DMX_Reset([In] short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// WriteValue and ReadValue share one signature, with XC_Code by value, Data in/out and an
		/// int Ind, unlike the short Ind used by most members.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809871)]
		void WriteValue([In] int XC_Code, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Data, [In] [Out] ref int Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809872)]
		void ReadValue([In] int XC_Code, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Data, [In] [Out] ref int Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809873)]
		Flag WordDecode([In] int WordValue);

		/// <summary>
		/// The default for Master is written as (short)5 because a DefaultParameterValue must have
		/// the same type as its parameter; a plain int 5 on a short parameter does not compile.
		/// Omitting Master passes 5.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809884)]
		void Enabled_Phone([In] [MarshalAs(UnmanagedType.BStr)] string NPhone, [In] [Out] ref short Activity, [In] [Out] ref int VAddress, [In] [Out] ref short Svr, [In] [Out] [Optional] [DefaultParameterValue((short)5)] ref short Master, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// MasterHP is an optional ref bool here, while CheckPhone, ReadPhone and DeleteAllPhone
		/// take MasterHP as a short.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809885)]
		void DeleteGsmLog([In] int Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In] [Out] [Optional] ref bool MasterHP);

		/// <summary>
		/// Omitting NumLog passes 65535, which fits the int parameter.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809886)]
		void ReadGsmLog([In] int Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In] [Out] [Optional] ref bool MasterHP, [In] [Out] [Optional] [DefaultParameterValue(65535)] ref int NumLog);

		/// <summary>
		/// MasterHP defaults to (short)0, cast for the same type-match reason as the default on
		/// Enabled_Phone.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809887)]
		void CheckPhone([In] [MarshalAs(UnmanagedType.BStr)] string NPhone, [In] [Out] ref int Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue((short)0)] ref short MasterHP);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809888)]
		void ReadPhone([In] int Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue((short)0)] ref short MasterHP);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809889)]
		void DeleteAllPhone([In] int Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue((short)0)] ref short MasterHP);

		/// <summary>
		/// MyMonth is an optional ref byte and MyYear an optional string, so the month and the year
		/// travel with different types.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809890)]
		void Log_Show([In] [MarshalAs(UnmanagedType.BStr)] string NameFile, [In] [Out] [Optional] ref byte MyMonth, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string MyYear, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string RootData);

		/// <summary>
		/// Differs from Send_SMS by an extra in/out Ind placed before Srv, so arguments written for
		/// Send_SMS do not line up with it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809898)]
		void Send_SMS_HP([In] [MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// WordToInteger and IntegertoWord both take and return an int; the conversion happens
		/// inside the server.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809909)]
		int WordToInteger([In] int Valore);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809910)]
		int IntegertoWord([In] int Value);

		/// <summary>
		/// Adds an in/out TimeFrame between Activity and VAddress compared with Enabled_Phone;
		/// Master again defaults to 5.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809921)]
		void Enabled_PhonePass([In] [MarshalAs(UnmanagedType.BStr)] string NPhone, [In] [Out] ref short Activity, [In] [Out] ref short TimeFrame, [In] [Out] ref int VAddress, [In] [Out] ref short Svr, [In] [Out] [Optional] [DefaultParameterValue((short)5)] ref short Master, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Ind is an int here, although Set_Band below passes its Address as a short.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809932)]
		void Read_Band([In] short NBand, [In] [Out] ref int Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809933)]
		void Set_Band([In] short NBand, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In] [Out] ref short Address, [In] [Out] ref short Svr, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809944)]
		void DALI_OnOff_Ballast([In] short Master, [In] [Out] ref short Line, [In] [Out] ref short Ballast, [In] [Out] ref short Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809945)]
		void DALI_OnOff_Group([In] short Master, [In] [Out] ref short Line, [In] [Out] ref short Group, [In] [Out] ref short Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// level and Fade are ref bytes, so each holds 0 to 255. DALI_Dimmer_Group has the same
		/// shape, with Group in place of Ballast.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809946)]
		void DALI_Dimmer_Ballast([In] short Master, [In] [Out] ref short Line, [In] [Out] ref short Ballast, [In] [Out] ref byte level, [In] [Out] ref byte Fade, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809947)]
		void DALI_Dimmer_Group([In] short Master, [In] [Out] ref short Line, [In] [Out] ref short Group, [In] [Out] ref byte level, [In] [Out] ref byte Fade, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// A System.Array passed by reference crosses as a SAFEARRAY. The declaration does not fix
		/// the element type, and the server may hand back a different array in SceneL1 or SceneL2.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809948)]
		void DALI_Go_To_Scene([In] short Master, [In] [Out] ref System.Array SceneL1, [In] [Out] ref System.Array SceneL2, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809949)]
		void HP_ReadStatusDALI([In] short Ind, [In] [Out] ref short Srv);

		/// <summary>
		/// Every argument is in/out, including Cmd as an int. SendFillPacked takes Cmd as a short,
		/// so one variable cannot serve both calls.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809968)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string FillPacket([In] [Out] ref short Master, [In] [Out] ref short Node, [In] [Out] ref bool PacWrite, [In] [Out] ref int Cmd, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string subCmd);

		/// <summary>
		/// Value is an int here; Read_Digital_AV below takes no Value at all.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809979)]
		void Set_Digital_AV([In] short Master, [In] [Out] ref short Zone, [In] [Out] ref int Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809980)]
		void Read_Digital_AV([In] short Master, [In] [Out] ref short Zone, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809981)]
		void Set_Analog_AV([In] short Master, [In] [Out] ref short Zone, [In] [Out] ref short Command, [In] [Out] ref int Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809982)]
		void Read_Analog_AV([In] short Master, [In] [Out] ref short Zone, [In] [Out] ref short Command, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809983)]
		void Set_Scenery_AV([In] short Master, [In] [Out] ref short Scenery, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// IR_Command is marshaled as a SAFEARRAY in both directions, just as the scene arrays of
		/// DALI_Go_To_Scene are.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809984)]
		void IR_Command_AV([In] short Master, [In] [Out] ref System.Array IR_Command, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809995)]
		void Reset_AV([In] short Master, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810011)]
		int VirtualCpu_Address([In] short CPU_Address, [In] [Out] ref short Master, [In] [Out] ref short Node, [In] [Out] ref short Srv);

		/// <summary>
		/// Value is optional but passed by value, so the server cannot change it, while Code is
		/// optional and can be rewritten.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810014)]
		bool StandbySvr([In] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] string Value, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810025)]
		void Status([In] short Ind, [In] [Out] ref short Srv);

		/// <summary>
		/// Bit is a ref byte and Value a ref bool sent as VARIANT_BOOL. The int result is separate
		/// from both.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810041)]
		int WriteBit([In] int Register, [In] [Out] ref byte Bit, [In] [Out] ref bool Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// SendWrite is a ref bool, and Pwr has a declared default that is passed when it is
		/// omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810055)]
		void SendFillPacked([In] short Master, [In] [Out] ref short Node, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] ref short Cmd, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In] [Out] ref bool SendWrite, [In] [Out] [Optional] [DefaultParameterValue("PASSWORD_PLACEHOLDER")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810066)]
		void SendEnabled([In] short Master, [In] [Out] ref short Node, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Subject and Msg are required in/out strings. Attachment and Pwr are optional, and an
		/// omitted Attachment passes an empty string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810084)]
		void Service_Email([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Subject, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Attachment, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810095)]
		void Read_BandPhonePass([In] short Master, [In] [Out] ref short NBand, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// The start and stop hours and minutes are four separate in/out strings. NBand comes in by
		/// reference here, while Read_Band takes NBand by value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810096)]
		void Set_BandPhonePass([In] short Master, [In] [Out] ref short NBand, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [Optional] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
	}
}
