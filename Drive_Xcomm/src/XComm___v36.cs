/*
 * Declares a COM-imported interface through which managed code calls methods on a native
 * automation object. Every member carries MethodImpl(InternalCall) and a DispId, so none of them
 * has a managed body: the runtime's COM interop layer carries each call to the object. A method
 * gets its result in two ways: through its return value, and by the object rewriting the caller's
 * variables that are passed as [In][Out] ref parameters. Strings cross the boundary as BSTRs, and
 * bool as VARIANT_BOOL. Any state the calls share lives inside the COM object, not in this
 * declaration.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;

namespace Drive_Xcomm
{
	/// <summary>
	/// The Guid is the interface ID the runtime asks for when a COM object is cast to this
	/// interface; if the object does not implement it, the cast fails with an InvalidCastException.
	/// No InterfaceType attribute is given, so the interface is treated as dual. Early-bound calls
	/// therefore use vtable slots in declaration order, and inserting, removing or reordering
	/// members shifts every later slot, so calls land on the wrong native method.
	/// TypeLibType(FHidden) is only type-library metadata and does not change how calls run.
	/// </summary>
	[ComImport]
	[Guid("21AAC6EF-3000-4F18-85AC-E37EF5E24A4E")]
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	public interface XComm___v36
	{
		/// <summary>
		/// The getter and setter each take their own vtable slot, getter first, and both share one
		/// DispId for late-bound calls. The value is marshaled as a VARIANT_BOOL.
		/// </summary>
		[DispId(1745027072)]
		bool DisabledServer
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027072)]
			get;
			// [param: In] marks the assigned value as flowing only into the object; nothing is
			// copied back to the caller.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			[DispId(1745027072)]
			set;
		}

		/// <summary>
		/// NCard passes by value, but Activity, VAddress, Svr, Pwr and Delay are in/out, so after
		/// the call the caller's variables may hold values the object wrote. Pwr and Delay are
		/// optional. C# lets COM calls omit ref, and the compiler then passes a temporary, so any
		/// value written back to it is lost.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809350)]
		void Enabled_Card([In] int NCard, [In][Out] ref short Activity, [In][Out] ref int VAddress, [In][Out] ref short Svr, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In][Out][Optional] ref short Delay);

		/// <summary>
		/// VAddress is a 32-bit int here, while ReadNumTransAux below takes a 16-bit short under
		/// the same name.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809351)]
		void ReadCard([In] int VAddress, [In][Out] ref short Svr, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Returns its result as a bool. A failing HRESULT is not turned into false: because
		/// PreserveSig is not set, it surfaces as an exception, commonly a COMException.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809352)]
		bool ConnectSRV();

		/// <summary>
		/// Takes no arguments, like ConnectSRV, and is likewise bound to its own slot and DispId.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809353)]
		bool ConnectWS();

		/// <summary>
		/// PhoneNumber is in-only. Msg, Srv and Pwr are required in/out parameters, so each call
		/// must supply a variable for them, or let C# create temporaries whose written-back values
		/// are discarded.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809359)]
		void Send_SMS([In][MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Same parameter shape and types as Send_SMS, with Address in the first position.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809360)]
		void Send_E_Mail([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Same parameter shape again; only the first argument's name and the DispId differ from
		/// Send_SMS.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809361)]
		void Send_Fax([In][MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// The return is declared as a VARIANT (UnmanagedType.Struct) and arrives as a managed
		/// object of whatever type the variant held, so callers must check its runtime type before
		/// using it. Voice is an optional in/out short.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809367)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object LocalVoice([In][MarshalAs(UnmanagedType.BStr)] string Msg, [In][Out][Optional] ref short Voice);

		/// <summary>
		/// Has the same signature as LocalVoice, but it is a separate slot and DispId, so swapping
		/// the two declarations would swap which native method each name calls.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809368)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object VoiceOnTheNet([In][MarshalAs(UnmanagedType.BStr)] string Msg, [In][Out][Optional] ref short Voice);

		/// <summary>
		/// Port is passed by reference as a 32-bit int, and Msg is in/out as well, so both may come
		/// back changed. The result is a VARIANT returned as an object, and Srv is optional.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809375)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object WriteSocket([In][MarshalAs(UnmanagedType.BStr)] string IP, [In][Out] ref int Port, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out][Optional] ref short Srv);

		/// <summary>
		/// Sends one BSTR in and gets one back. The marshaler converts the returned BSTR to a
		/// managed string and frees the native copy.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809382)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SendPassword([In][MarshalAs(UnmanagedType.BStr)] string Pass);

		/// <summary>
		/// Both parameters are 16-bit here: VAddress is in-only and Srv is in/out.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809389)]
		void ReadNumTransAux([In] short VAddress, [In][Out] ref short Srv);

		/// <summary>
		/// Unlike most members, Srv is a 32-bit int here, so a short variable cannot be passed by
		/// ref without first copying it into an int.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809390)]
		void ReadLogCard([In] int VAddress, [In][Out] ref int Srv);

		/// <summary>
		/// Srv is an int, as in ReadLogCard, and Pwr is required rather than optional.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809391)]
		void DeleteAllMemoryAux([In] int VAddress, [In][Out] ref int Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Returns a 16-bit value directly, with no parameters.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809399)]
		short MaxSrv();

		/// <summary>
		/// Same shape as MaxSrv: no arguments and a short result.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809400)]
		short MaxPlc();

		/// <summary>
		/// Ind is passed by value and Srv by reference; the int result comes back as the return
		/// value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809401)]
		int PlcType([In] short Ind, [In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809402)]
		int DT([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional] ref bool ShortDt, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Address passes by value as a short, and the result is a BSTR string. Value and Code are
		/// optional in/out BSTRs, so the object may write back into them when the caller supplies
		/// variables.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809403)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string WK0([In] short Address, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Returns a bool. Ind and Srv are in/out shorts, so their values after the call may differ
		/// from what was passed.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809406)]
		bool PLC_IN([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Same signature as PLC_IN but a separate slot and DispId.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809407)]
		bool PLC_OUT([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809410)]
		bool WR([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809411)]
		int SV([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809412)]
		int EV([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Same parameters as WK0 except that it has no Srv argument.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809413)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string WK1([In] short Address, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809414)]
		bool MX([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809415)]
		bool MY([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809416)]
		bool IH([In] short Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809417)]
		bool OH([In] short Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809420)]
		bool WL([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Has the same parameter types and order as DT, including the optional ShortDt bool
		/// marshaled as VARIANT_BOOL.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809421)]
		int LDT([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional] ref bool ShortDt, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809422)]
		bool K0([In] short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809423)]
		bool K1([In] short Ind, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Point is in-only. Value and Code are optional in/out strings, and the result is returned
		/// as a BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809439)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string DataPoint([In][MarshalAs(UnmanagedType.BStr)] string Point, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// One in-only BSTR in and a BSTR result out.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809455)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string Send_Log([In][MarshalAs(UnmanagedType.BStr)] string Msg);

		/// <summary>
		/// Returns a short and takes no arguments, like MaxSrv and MaxPlc.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809463)]
		short MaxEny();

		/// <summary>
		/// Ind passes by value and Srv by reference; the string result is a BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809472)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string EnergyData([In] short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Value is in-only here, while Ind and Srv come first as in/out shorts and Code is
		/// optional.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809473)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string AuxEnergy([In][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Takes a short and returns a short, so values outside -32768 to 32767 cannot pass through
		/// either way.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809474)]
		short CPU_Address([In] short Address, [In][Out] ref short Srv);

		/// <summary>
		/// Returns a short status. level, Data and Ora are required in/out BSTRs, while XData1 and
		/// XData2 may be omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809482)]
		short Local_card([In][MarshalAs(UnmanagedType.BStr)] string Num_card, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string level, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Data, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Ora, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string XData1, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string XData2);

		/// <summary>
		/// Inizio and Fine are in/out strings, and Address and Svr are in/out shorts. Set_Band
		/// further down has the same parameter types in the same order.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809483)]
		void Set_Fasce([In] short Num_Fascia, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Fine, [In][Out] ref short Address, [In][Out] ref short Svr, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Code passes by value as an int, and Data is an optional in/out string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809491)]
		void Busy([In] int Code, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Data);

		/// <summary>
		/// Srv is optional here, so a caller may pass only NameFile.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809492)]
		void FrameCapture([In][MarshalAs(UnmanagedType.BStr)] string NameFile, [In][Out][Optional] ref short Srv);

		/// <summary>
		/// TimeRecorder passes by value; NameFile is in/out, so the object may replace the caller's
		/// string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809493)]
		void VideoCapture([In] short TimeRecorder, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In][Out][Optional] ref short Srv);

		/// <summary>
		/// Value passes by value as a short, and Srv is optional in/out. SetLowerLimit has the
		/// identical signature.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809494)]
		void SetUpperLimit([In] short Value, [In][Out][Optional] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809495)]
		void SetLowerLimit([In] short Value, [In][Out][Optional] ref short Srv);

		/// <summary>
		/// Destination is a 32-bit int passed by value; NameFile is in/out.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809496)]
		void MyVideo([In] int Destination, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In][Out][Optional] ref short Srv);

		/// <summary>
		/// Converts a 16-bit CPU_Address argument into a 32-bit int result. VirtualCpu_Address
		/// further down adds Master and Node.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809502)]
		int VirtualAddress([In] short CPU_Address, [In][Out] ref short Srv);

		/// <summary>
		/// Returns a single-precision float; Process passes by value as an int.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809507)]
		float TaskTime([In] int Process, [In][Out] ref short Srv);

		/// <summary>
		/// One in-only command string in and a BSTR out. SysCnfAux and SysCnfPlc add an optional
		/// in/out Value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809508)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SysCnf([In][MarshalAs(UnmanagedType.BStr)] string Command);

		/// <summary>
		/// Address passes by value. Ind and Srv are in/out shorts, and the result is a BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809521)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string MSV([In] short Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Same as MSV, plus the optional in/out Value and Code strings.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809522)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string MEV([In] short Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Pwr is required and in/out, so it must be a variable rather than a literal unless C#
		/// supplies a temporary.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809530)]
		void ResetInput([In] short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// ValueLed passes by value while ValueBuzzer, Ind and Srv are in/out shorts.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809538)]
		void SetLedPRX([In] short ValueLed, [In][Out] ref short ValueBuzzer, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Num_Inp is by value, and the remaining three parameters are required in/out values.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809546)]
		void ResetOneInput([In] short Num_Inp, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Value is an in-only string and TimeOFF an in/out short. WriteDSPBackLight below has the
		/// same signature.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809554)]
		void WriteDSPBuzzer([In][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out] ref short TimeOFF, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809555)]
		void WriteDSPBackLight([In][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out] ref short TimeOFF, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Ten parameters, of which nine are by reference. With C#'s omitted-ref COM call form,
		/// literal shorts can be passed, but whatever the object writes back into them is
		/// discarded.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809556)]
		void DSPWriteMsg([In][MarshalAs(UnmanagedType.BStr)] string Msg, [In][Out] ref short Num_Line, [In][Out] ref short LineMode, [In][Out] ref short BuzzMode, [In][Out] ref short BuzzTime, [In][Out] ref short LedMode, [In][Out] ref short LedTime, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// MsgL1 is in-only while MsgL2 and MsgL3 are in/out. The numeric parameters after them
		/// match DSPWrite3Msg's neighbours in order.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809557)]
		void DSPWrite3Msg([In][MarshalAs(UnmanagedType.BStr)] string MsgL1, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In][Out] ref short LineMode, [In][Out] ref short BuzzMode, [In][Out] ref short BuzzTime, [In][Out] ref short LedMode, [In][Out] ref short LedTime, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Adds MsgL4 after MsgL3; the trailing numeric parameters keep the same order as in
		/// DSPWriteMsg.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809558)]
		void DSPWrite4Msg([In][MarshalAs(UnmanagedType.BStr)] string MsgL1, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In][Out] ref short LineMode, [In][Out] ref short BuzzMode, [In][Out] ref short BuzzTime, [In][Out] ref short LedMode, [In][Out] ref short LedTime, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Ind passes by value, Srv is in/out and Pwr is optional.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809559)]
		void ReadDisplay([In] short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Button passes by value; Ind, Srv and the optional Pwr follow.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809567)]
		void ResetButtonDSP([In] short Button, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Same shape as SysCnfPlc below: an in-only Command, an optional in/out Value and a BSTR
		/// result.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809584)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SysCnfAux([In][MarshalAs(UnmanagedType.BStr)] string Command, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809585)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SysCnfPlc([In][MarshalAs(UnmanagedType.BStr)] string Command, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value);

		/// <summary>
		/// A single in-only BSTR, with no return value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809586)]
		void ProcessName([In][MarshalAs(UnmanagedType.BStr)] string Name);

		/// <summary>
		/// WordOut is an in/out string, so the caller's string may be replaced after the call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809594)]
		void SetAllOutput([In][Out][MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Code is an int passed by value. Value and Pwr are both optional strings at the end.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809595)]
		void SubCode([In] int Code, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Value passes by value as a short, followed by in/out Ind and Srv and an optional Pwr.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809596)]
		void ReadLogCassaforte([In] short Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// CodeImp is the only by-value argument. CardNum through Timeframes are required in/out
		/// parameters, Data1 and Data2 are optional ints, and the result is a BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809618)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string WriteCard([In] int CodeImp, [In][Out] ref int CardNum, [In][Out] ref short level, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In][Out] ref short Timeframes, [In][Out][Optional] ref int Data1, [In][Out][Optional] ref int Data2);

		/// <summary>
		/// CodeA passes by value. CodeB and LivB are optional and come after Pwr, so supplying them
		/// positionally also requires supplying Pwr, while named arguments avoid that.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809627)]
		void WriteValidCode([In] int CodeA, [In][Out] ref short LivA, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In][Out][Optional] ref int CodeB, [In][Out][Optional] ref short LivB);

		/// <summary>
		/// value1 and value2 are required, while Code and value3 to Value8 are optional. With C#
		/// named arguments a caller can pass, for example, Value5 alone without filling the
		/// optional parameters before it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809638)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string MDT([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string value1, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string value2, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string value3, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value4, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value5, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value6, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value7, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value8);

		/// <summary>
		/// Value is a 32-bit int passed by value; Ind and Srv are in/out shorts.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809647)]
		void SetOutPrx([In] int Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809662)]
		bool WY([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Returns a byte, so the result is always within 0 to 255.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809671)]
		byte ByteDecode([In][MarshalAs(UnmanagedType.BStr)] string CodeByte);

		/// <summary>
		/// Value is in-only; Ind, Srv and the optional Pwr follow the same pattern as the display
		/// members.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809680)]
		void CommandScene([In][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Ind passes by value and Srv by reference, with no return value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809681)]
		void ReadDimmer([In] short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Register passes by value while Value is in/out, so the caller's Value may be rewritten.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809682)]
		void WriteDimmer([In] short Register, [In][Out] ref short Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// No arguments and no result; any failure can only surface as an exception from the
		/// interop layer.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809691)]
		void StartServer();

		/// <summary>
		/// Same shape as StartServer: no arguments and no result, but its own slot and DispId.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809692)]
		void StartWorkstation();

		/// <summary>
		/// ISActive is an in/out VARIANT_BOOL, so the caller's flag may change. The int result is
		/// returned separately.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809693)]
		int SerchApp([In][MarshalAs(UnmanagedType.BStr)] string myName, [In][Out] ref bool ISActive);

		/// <summary>
		/// lForm is marshaled as an IDispatch pointer, so the object passed must be exposable to
		/// COM through IDispatch. Because it is by reference, the caller's reference may be
		/// replaced on return.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809719)]
		void LockMouse([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object lForm);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809720)]
		void UnlockMouse();

		/// <summary>
		/// Flag passes by value as a short. Srv is in/out, Value is an optional string, and the
		/// result is a bool.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809737)]
		bool Ext_Process_Flag([In] short Flag, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809746)]
		void WriteEnabledCnfDSP([In][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809747)]
		void WriteDSPSetting([In][MarshalAs(UnmanagedType.BStr)] string Code, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Cmd is in-only, and Id and Srv are in/out shorts; Value is optional.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809756)]
		void MultimediaPlayer([In][MarshalAs(UnmanagedType.BStr)] string Cmd, [In][Out] ref short Id, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value);

		/// <summary>
		/// key passes by value. The four string parameters are all required in/out BSTRs.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809758)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string IntSyswin([In] short key, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string name1, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string name2, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value);

		/// <summary>
		/// CounterIn1, CounterIn2 and CounterIn3 share this exact signature and differ only in slot
		/// and DispId.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809768)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string CounterIn1([In] short Ind, [In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809769)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string CounterIn2([In] short Ind, [In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809770)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string CounterIn3([In] short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Same parameters as the CounterIn members but with no return value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809771)]
		void ReadCounter([In] short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Takes no arguments and returns a BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809772)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ObjVersion();

		/// <summary>
		/// Value carries a DefaultParameterValue, so when a caller omits it the compiler passes
		/// that declared literal. Code is optional without a declared default.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809787)]
		int DTHP([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short NumReg, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Address passes by value, and the result comes back typed as Flag rather than as a
		/// primitive.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809788)]
		Flag HP_ReadIO([In] short Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Registry is in-only and the next four strings are required in/out. Value has a declared
		/// default of "*", which the compiler inserts when the argument is left out.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809798)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string XML([In][MarshalAs(UnmanagedType.BStr)] string Registry, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Root, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string key, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Section, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In][Out][Optional][DefaultParameterValue("*")][MarshalAs(UnmanagedType.BStr)] ref string Value);

		/// <summary>
		/// Buffer passes by value as an int, and the result is a single-precision float.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809817)]
		float BufferCount([In] int Buffer, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Pause uses a C# default of 10, which is compiled into each call site. Changing it here
		/// affects only callers that are recompiled.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809819)]
		void CallFilter([In] int Pause = 10);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809830)]
		void ReadDaikinMode([In] short Index, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Command passes by value as an int, and Value is in/out. HP_WriteConfiguration has the
		/// same parameters plus a required Pwr.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809841)]
		void HP_ReadConfiguration([In] int Command, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out] ref short Ind, [In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809842)]
		void HP_WriteConfiguration([In] int Command, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// DayWeek passes by value; Master, Node, Ind and Srv are in/out shorts.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809843)]
		void HP_ReadChrono([In] short DayWeek, [In][Out] ref short Master, [In][Out] ref short Node, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Fifteen parameters, all by reference except Master, ending with a required Pwr. Their
		/// order differs from HP_ReadChrono, where DayWeek comes first.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809844)]
		void HP_WriteChrono([In] short Master, [In][Out] ref short Node, [In][Out] ref short Group, [In][Out] ref short Hour1, [In][Out] ref short Hour2, [In][Out] ref short Hour3, [In][Out] ref short Hour4, [In][Out] ref short Hour5, [In][Out] ref short Hour6, [In][Out] ref short Hour7, [In][Out] ref short Hour8, [In][Out] ref short DayWeek, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// IS_Slave is an in/out VARIANT_BOOL placed between the 16-bit IO values and Ind.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809845)]
		void ResetOneInputIO([In] short Num_Inp, [In][Out] ref short MasterIO, [In][Out] ref short SlaveIO, [In][Out] ref bool IS_Slave, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Mode passes by value as a byte. Attended is an optional bool, and Pwr has a declared
		/// default that the compiler inserts when it is omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809856)]
		void DMX_SetValue([In] byte Mode, [In][Out] ref short Channel, [In][Out] ref short Value, [In][Out] ref short Delay1, [In][Out] ref short Delay2, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional] ref bool Attended, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Same leading parameters as DMX_SetValue but without any value to write.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809857)]
		void DMX_ReadValue([In] byte Mode, [In][Out] ref short Channel, [In][Out] ref short Ind, [In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809858)]
		void DMX_ReadDefaultValue([In] byte Mode, [In][Out] ref short Channel, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Value is a byte here, while DMX_SetValue takes its Value as a short.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809859)]
		void DMX_WriteDefaultValue([In] byte Mode, [In][Out] ref short Channel, [In][Out] ref byte Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Ind passes by value, with Srv and an optional Pwr.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809860)]
		void DMX_Reset([In] short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Ind is a 32-bit int here. ReadValue has the identical signature under its own DispId.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809871)]
		void WriteValue([In] int XC_Code, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Data, [In][Out] ref int Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809872)]
		void ReadValue([In] int XC_Code, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Data, [In][Out] ref int Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Takes one int by value and returns a Flag value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809873)]
		Flag WordDecode([In] int WordValue);

		/// <summary>
		/// Master is optional with a declared default of 5, which the compiler passes when it is
		/// omitted. VAddress is a 32-bit int.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809884)]
		void Enabled_Phone([In][MarshalAs(UnmanagedType.BStr)] string NPhone, [In][Out] ref short Activity, [In][Out] ref int VAddress, [In][Out] ref short Svr, [In][Out][Optional][DefaultParameterValue((short)5)] ref short Master, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// MasterHP is an optional bool here, while CheckPhone and ReadPhone declare MasterHP as a
		/// short.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809885)]
		void DeleteGsmLog([In] int Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In][Out][Optional] ref bool MasterHP);

		/// <summary>
		/// NumLog is optional with a declared default of 65535, which the compiler inserts when the
		/// caller leaves it out.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809886)]
		void ReadGsmLog([In] int Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In][Out][Optional] ref bool MasterHP, [In][Out][Optional][DefaultParameterValue(65535)] ref int NumLog);

		/// <summary>
		/// Ind is an in/out int, and MasterHP is a short with a declared default of 0.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809887)]
		void CheckPhone([In][MarshalAs(UnmanagedType.BStr)] string NPhone, [In][Out] ref int Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue((short)0)] ref short MasterHP);

		/// <summary>
		/// Ind passes by value as an int; MasterHP defaults to 0 as in CheckPhone. DeleteAllPhone
		/// has the same signature.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809888)]
		void ReadPhone([In] int Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue((short)0)] ref short MasterHP);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809889)]
		void DeleteAllPhone([In] int Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue((short)0)] ref short MasterHP);

		/// <summary>
		/// MyMonth is an optional byte, while MyYear and RootData are optional strings.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809890)]
		void Log_Show([In][MarshalAs(UnmanagedType.BStr)] string NameFile, [In][Out][Optional] ref byte MyMonth, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string MyYear, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string RootData);

		/// <summary>
		/// Like Send_SMS but with Ind inserted before Srv, so positional calls written for Send_SMS
		/// do not fit this signature.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809898)]
		void Send_SMS_HP([In][MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// One int by value in and one int out. IntegertoWord below has the same shape.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809909)]
		int WordToInteger([In] int Valore);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809910)]
		int IntegertoWord([In] int Value);

		/// <summary>
		/// Like Enabled_Phone with TimeFrame inserted before VAddress. Master again defaults to 5
		/// when omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809921)]
		void Enabled_PhonePass([In][MarshalAs(UnmanagedType.BStr)] string NPhone, [In][Out] ref short Activity, [In][Out] ref short TimeFrame, [In][Out] ref int VAddress, [In][Out] ref short Svr, [In][Out][Optional][DefaultParameterValue((short)5)] ref short Master, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Ind is an in/out int here, while NBand passes by value as a short.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809932)]
		void Read_Band([In] short NBand, [In][Out] ref int Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Same parameter types and order as Set_Fasce: two in/out strings, then Address, Svr and
		/// an optional Pwr.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809933)]
		void Set_Band([In] short NBand, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In][Out] ref short Address, [In][Out] ref short Svr, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Master passes by value; Line, Ballast and Value are in/out shorts. DALI_OnOff_Group
		/// swaps Ballast for Group and keeps the rest of the signature.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809944)]
		void DALI_OnOff_Ballast([In] short Master, [In][Out] ref short Line, [In][Out] ref short Ballast, [In][Out] ref short Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809945)]
		void DALI_OnOff_Group([In] short Master, [In][Out] ref short Line, [In][Out] ref short Group, [In][Out] ref short Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// level and Fade are bytes passed by reference. DALI_Dimmer_Group has the same signature
		/// with Group in place of Ballast.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809946)]
		void DALI_Dimmer_Ballast([In] short Master, [In][Out] ref short Line, [In][Out] ref short Ballast, [In][Out] ref byte level, [In][Out] ref byte Fade, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809947)]
		void DALI_Dimmer_Group([In] short Master, [In][Out] ref short Line, [In][Out] ref short Group, [In][Out] ref byte level, [In][Out] ref byte Fade, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// SceneL1 and SceneL2 are System.Array values passed by reference, so the object may hand
		/// back different arrays in the caller's variables.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809948)]
		void DALI_Go_To_Scene([In] short Master, [In][Out] ref Array SceneL1, [In][Out] ref Array SceneL2, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Ind passes by value and Srv by reference, with no return value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809949)]
		void HP_ReadStatusDALI([In] short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Has no by-value parameter: all five arguments are in/out, including the PacWrite bool
		/// and the int Cmd, and the result is a BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809968)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string FillPacket([In][Out] ref short Master, [In][Out] ref short Node, [In][Out] ref bool PacWrite, [In][Out] ref int Cmd, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string subCmd);

		/// <summary>
		/// Value is a 32-bit int, while Zone, Ind and Srv are in/out shorts.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809979)]
		void Set_Digital_AV([In] short Master, [In][Out] ref short Zone, [In][Out] ref int Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809980)]
		void Read_Digital_AV([In] short Master, [In][Out] ref short Zone, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Command is an in/out short placed before the int Value; the read counterpart below takes
		/// no Value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809981)]
		void Set_Analog_AV([In] short Master, [In][Out] ref short Zone, [In][Out] ref short Command, [In][Out] ref int Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809982)]
		void Read_Analog_AV([In] short Master, [In][Out] ref short Zone, [In][Out] ref short Command, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Master passes by value and Scenery by reference, followed by Ind, Srv and an optional
		/// Pwr.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809983)]
		void Set_Scenery_AV([In] short Master, [In][Out] ref short Scenery, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// IR_Command is a System.Array passed by reference, so the caller's array reference may be
		/// replaced.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809984)]
		void IR_Command_AV([In] short Master, [In][Out] ref Array IR_Command, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809995)]
		void Reset_AV([In] short Master, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// CPU_Address passes by value; Master, Node and Srv are in/out shorts; the result is a
		/// 32-bit int.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810011)]
		int VirtualCpu_Address([In] short CPU_Address, [In][Out] ref short Master, [In][Out] ref short Node, [In][Out] ref short Srv);

		/// <summary>
		/// Value is an optional by-value string with a declared default, and Code is an optional
		/// in/out string. The result is a bool.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810014)]
		bool StandbySvr([In][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810025)]
		void Status([In] short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Bit is a byte and Value a VARIANT_BOOL, both by reference. Register passes by value as
		/// an int.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810041)]
		int WriteBit([In] int Register, [In][Out] ref byte Bit, [In][Out] ref bool Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Cmd is a short here, while FillPacket declares Cmd as an int, and the parameter order
		/// also differs between them. Pwr has its own declared default.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810055)]
		void SendFillPacked([In] short Master, [In][Out] ref short Node, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out] ref short Cmd, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In][Out] ref bool SendWrite, [In][Out][Optional][DefaultParameterValue("pippo")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Master passes by value; Node, Ind and Srv are in/out, and Pwr has a declared default.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810066)]
		void SendEnabled([In] short Master, [In][Out] ref short Node, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Address is in-only, and Subject, Msg and Srv are required in/out. Attachment has a
		/// declared default, and Pwr comes after it as optional.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810084)]
		void Service_Email([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Subject, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Attachment, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Master passes by value and NBand by reference, unlike Read_Band, where NBand passes by
		/// value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810095)]
		void Read_BandPhonePass([In] short Master, [In][Out] ref short NBand, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Hours and minutes are passed as four separate in/out strings, start pair first, before
		/// Ind, Srv and the optional Pwr.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610810096)]
		void Set_BandPhonePass([In] short Master, [In][Out] ref short NBand, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
	}
}
