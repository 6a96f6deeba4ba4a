/*
 * Declares a COM interface so that .NET code can call into an external COM object that implements
 * it. No member has a managed body: each call goes through the runtime callable wrapper to the COM
 * side, and a failed HRESULT comes back as a COMException. Most members follow one shape: a few
 * by-value inputs, then in/out references that the COM side may overwrite, with strings passed as
 * BSTRs. The interface has no InterfaceType attribute, so it is treated as dual: early-bound calls
 * use vtable slots in declaration order, and the DispIds serve late-bound IDispatch calls.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using Drive_Xcomm;

namespace Drive_Xcomm
{	
	/// <summary>
	/// The Guid is the IID that the wrapper asks the COM object for, so casting an object that
	/// lacks it throws InvalidCastException. FHidden only hides the type in type-library browsers
	/// and has no effect on calls. Keep the members in the same order as the COM vtable. Inserting,
	/// removing or reordering any declaration shifts every later slot, and early-bound calls then
	/// reach the wrong method even though the DispIds still look correct.
	/// </summary>
	[ComImport, Guid("D53710AB-5EAF-4932-AA33-2DA1E45D3206"), TypeLibType(TypeLibTypeFlags.FHidden)]
	public interface XComm___v62
	{
		/// <summary>
		/// The getter and setter share one DispId, which is how IDispatch pairs them into a single
		/// property. The bool crosses as a VARIANT_BOOL, the default marshaling for bool in COM
		/// signatures.
		/// </summary>
		[DispId(1745027072)]
		bool DisabledServer
		{
			[MethodImpl(MethodImplOptions.InternalCall), DispId(1745027072)]
			get;
			// [param: In] applies to the setter's implicit value, so the new flag is only copied
			// to the COM side and nothing is read back.
			[MethodImpl(MethodImplOptions.InternalCall), DispId(1745027072)]
			[param: In]
			set;
		}

		/// <summary>
		/// NCard is the only by-value input. Every later argument is an in/out reference, so after
		/// the call Activity, VAddress, Svr, Pwr and Delay may hold values the COM side wrote. C#
		/// lets callers leave out ref on COM methods, but the compiler then passes temporaries and
		/// that write-back is lost. Pwr and Delay carry [Optional] and may be omitted; the other
		/// four must be supplied.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809350)]
		void Enabled_Card([In] int NCard, [In][Out] ref short Activity, [In][Out] ref int VAddress, [In][Out] ref short Svr, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In][Out][Optional] ref short Delay);

		/// <summary>
		/// VAddress is an int passed by value here, while ReadNumTransAux declares its VAddress as
		/// short. A value outside the short range can only be passed where the parameter is
		/// declared int.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809351)]
		void ReadCard([In] int VAddress, [In][Out] ref short Svr, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Takes no arguments and returns a VARIANT_BOOL. Besides the result, the only other way a
		/// failure can show up is as an exception from a failed HRESULT.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809352)]
		bool ConnectSRV();

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809353)]
		bool ConnectWS();

		/// <summary>
		/// Send_SMS, Send_E_Mail and Send_Fax share one parameter list: a BSTR destination by
		/// value, then Msg, Srv and Pwr by reference. None of the three references is optional, so
		/// a caller must supply all four arguments.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809359)]
		void Send_SMS([In][MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809360)]
		void Send_E_Mail([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809361)]
		void Send_Fax([In][MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// [return: MarshalAs(UnmanagedType.Struct)] turns the result into a VARIANT. The managed
		/// object therefore holds whatever type the COM side stored, and VT_EMPTY arrives as null,
		/// so check its type before casting. VoiceOnTheNet and WriteSocket return values the same
		/// way.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809367)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object LocalVoice([In][MarshalAs(UnmanagedType.BStr)] string Msg, [In][Out][Optional] ref short Voice);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809368)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object VoiceOnTheNet([In][MarshalAs(UnmanagedType.BStr)] string Msg, [In][Out][Optional] ref short Voice);

		/// <summary>
		/// Port is an int reference, so the COM side may change it. Srv is [Optional] here, unlike
		/// most members, where Srv is required.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809375)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object WriteSocket([In][MarshalAs(UnmanagedType.BStr)] string IP, [In][Out] ref int Port, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out][Optional] ref short Srv);

		/// <summary>
		/// Both the argument and the result are BSTRs. Pass is by value, so nothing comes back
		/// through it, and the returned string is the only output.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809382)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SendPassword([In][MarshalAs(UnmanagedType.BStr)] string Pass);

		/// <summary>
		/// VAddress and Srv are both short here. ReadLogCard and DeleteAllMemoryAux declare
		/// VAddress as int and take Srv as an int reference, so a caller reusing one Srv variable
		/// needs an int for those two and a short for most other members.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809389)]
		void ReadNumTransAux([In] short VAddress, [In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809390)]
		void ReadLogCard([In] int VAddress, [In][Out] ref int Srv);

		/// <summary>
		/// Pwr is required in this member, while in ReadCard it carries [Optional].
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809391)]
		void DeleteAllMemoryAux([In] int VAddress, [In][Out] ref int Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809399)]
		short MaxSrv();

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809400)]
		short MaxPlc();

		/// <summary>
		/// Ind is passed by value and Srv by reference. The int result is separate from anything
		/// written back through Srv.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809401)]
		int PlcType([In] short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// DT, PLC_IN, PLC_OUT, WR, SV, EV, MX, MY, WL, LDT and WY all take Address as a BSTR by
		/// value, followed by Ind and Srv as short references. They differ only in return type and
		/// in optional trailing arguments. DT and LDT have identical lists, including an optional
		/// ShortDt bool reference marshaled as a VARIANT_BOOL.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809402)]
		int DT([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional] ref bool ShortDt, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Unlike DT, Address is a short here, not a string, and there is no Ind. WK1 has the same
		/// shape minus Srv, so the two are not interchangeable positionally.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809403)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string WK0([In] short Address, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// PLC_IN, PLC_OUT and MX have exactly the same signature, so the compiler cannot catch a
		/// call made to the wrong one of the three.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809406)]
		bool PLC_IN([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809407)]
		bool PLC_OUT([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// WR, MY, WL and WY return a VARIANT_BOOL and share this parameter list; SV has the same
		/// list but returns int. Value and Code are optional, so a caller that passes Code without
		/// Value must name the argument.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809410)]
		bool WR([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809411)]
		int SV([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809412)]
		int EV([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809413)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string WK1([In] short Address, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809414)]
		bool MX([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809415)]
		bool MY([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// IH and OH take Address as a short by value, unlike the string-addressed members above.
		/// OH adds the optional Value and Code references.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809416)]
		bool IH([In] short Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809417)]
		bool OH([In] short Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809420)]
		bool WL([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809421)]
		int LDT([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional] ref bool ShortDt, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Here Ind is a by-value input, unlike DT-style members where Ind is an in/out reference.
		/// K1 drops Srv, so its second positional argument is Value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809422)]
		bool K0([In] short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809423)]
		bool K1([In] short Ind, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Point is a by-value BSTR. Value and Code are optional in/out strings, and the result is
		/// a separate BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809439)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string DataPoint([In][MarshalAs(UnmanagedType.BStr)] string Point, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809455)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string Send_Log([In][MarshalAs(UnmanagedType.BStr)] string Msg);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809463)]
		short MaxEny();

		/// <summary>
		/// EnergyData takes Ind by value, while AuxEnergy takes a by-value Value string and turns
		/// Ind into an in/out reference. The position and direction of Ind differ between these two
		/// neighbours.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809472)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string EnergyData([In] short Ind, [In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809473)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string AuxEnergy([In][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// CPU_Address maps a short to a short. VirtualAddress takes a short parameter that is
		/// itself named CPU_Address and returns an int. VirtualCpu_Address additionally writes
		/// Master and Node back by reference. No relation between their results is shown here.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809474)]
		short CPU_Address([In] short Address, [In][Out] ref short Srv);

		/// <summary>
		/// Num_card is the only by-value input. level, Data and Ora are required in/out strings,
		/// XData1 and XData2 are optional, and the short result is separate from those outputs.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809482)]
		short Local_card([In][MarshalAs(UnmanagedType.BStr)] string Num_card, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string level, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Data, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Ora, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string XData1, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string XData2);

		/// <summary>
		/// Inizio and Fine are in/out BSTRs, and Address, Svr and Pwr follow as references.
		/// Set_Band has the same layout with StartHour and StopHour in those positions.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809483)]
		void Set_Fasce([In] short Num_Fascia, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Fine, [In][Out] ref short Address, [In][Out] ref short Svr, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Code is an int by value. Data is an optional in/out string, so the COM side may return
		/// text through it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809491)]
		void Busy([In] int Code, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Data);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809492)]
		void FrameCapture([In][MarshalAs(UnmanagedType.BStr)] string NameFile, [In][Out][Optional] ref short Srv);

		/// <summary>
		/// TimeRecorder is a short by value, while NameFile is an in/out reference that the COM
		/// side may rewrite. FrameCapture instead takes its NameFile by value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809493)]
		void VideoCapture([In] short TimeRecorder, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In][Out][Optional] ref short Srv);

		/// <summary>
		/// SetUpperLimit and SetLowerLimit take a short Value by value and an optional Srv
		/// reference, so either can be called with one argument.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809494)]
		void SetUpperLimit([In] short Value, [In][Out][Optional] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809495)]
		void SetLowerLimit([In] short Value, [In][Out][Optional] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809496)]
		void MyVideo([In] int Destination, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In][Out][Optional] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809502)]
		int VirtualAddress([In] short CPU_Address, [In][Out] ref short Srv);

		/// <summary>
		/// The result is a single-precision float. Process is an int by value and Srv a short
		/// reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809507)]
		float TaskTime([In] int Process, [In][Out] ref short Srv);

		/// <summary>
		/// SysCnf, SysCnfAux and SysCnfPlc take a by-value Command string and return a BSTR. The
		/// Aux and Plc forms add an optional in/out Value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809508)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SysCnf([In][MarshalAs(UnmanagedType.BStr)] string Command);

		/// <summary>
		/// Address is a short by value, and Ind and Srv are references. MEV adds the optional Value
		/// and Code strings that MSV lacks.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809521)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string MSV([In] short Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809522)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string MEV([In] short Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809530)]
		void ResetInput([In] short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// ValueLed is the only by-value input. ValueBuzzer, Ind, Srv and Pwr are all required
		/// references.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809538)]
		void SetLedPRX([In] short ValueLed, [In][Out] ref short ValueBuzzer, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809546)]
		void ResetOneInput([In] short Num_Inp, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809554)]
		void WriteDSPBuzzer([In][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out] ref short TimeOFF, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809555)]
		void WriteDSPBackLight([In][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out] ref short TimeOFF, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// The message text is by value, but the line, mode and time arguments are required short
		/// references ahead of Ind and Srv. Seven positional shorts of the same type mean a swapped
		/// pair still compiles, so keep the order exactly.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809556)]
		void DSPWriteMsg([In][MarshalAs(UnmanagedType.BStr)] string Msg, [In][Out] ref short Num_Line, [In][Out] ref short LineMode, [In][Out] ref short BuzzMode, [In][Out] ref short BuzzTime, [In][Out] ref short LedMode, [In][Out] ref short LedTime, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// The first line of text is by value and the later lines are in/out references.
		/// DSPWrite4Msg adds MsgL4 in the same way, so its mode arguments sit one position further
		/// right.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809557)]
		void DSPWrite3Msg([In][MarshalAs(UnmanagedType.BStr)] string MsgL1, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In][Out] ref short LineMode, [In][Out] ref short BuzzMode, [In][Out] ref short BuzzTime, [In][Out] ref short LedMode, [In][Out] ref short LedTime, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809558)]
		void DSPWrite4Msg([In][MarshalAs(UnmanagedType.BStr)] string MsgL1, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In][Out] ref short LineMode, [In][Out] ref short BuzzMode, [In][Out] ref short BuzzTime, [In][Out] ref short LedMode, [In][Out] ref short LedTime, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Ind is by value and Srv a reference, and Pwr is optional, unlike the reset members below
		/// where it is required.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809559)]
		void ReadDisplay([In] short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809567)]
		void ResetButtonDSP([In] short Button, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809584)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SysCnfAux([In][MarshalAs(UnmanagedType.BStr)] string Command, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809585)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SysCnfPlc([In][MarshalAs(UnmanagedType.BStr)] string Command, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809586)]
		void ProcessName([In][MarshalAs(UnmanagedType.BStr)] string Name);

		/// <summary>
		/// WordOut is an in/out string, so unlike most setters the main value itself can be
		/// rewritten by the COM side.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809594)]
		void SetAllOutput([In][Out][MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809595)]
		void SubCode([In] int Code, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809596)]
		void ReadLogCassaforte([In] short Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// CodeImp is the only by-value input. Seven required references follow, with CardNum an
		/// int and level and Timeframes shorts, and then two optional int references. The BSTR
		/// result is separate from those outputs.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809618)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string WriteCard([In] int CodeImp, [In][Out] ref int CardNum, [In][Out] ref short level, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In][Out] ref short Timeframes, [In][Out][Optional] ref int Data1, [In][Out][Optional] ref int Data2);

		/// <summary>
		/// CodeB and LivB come after Pwr as optional references. Supplying them positionally
		/// therefore also requires a Pwr argument.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809627)]
		void WriteValidCode([In] int CodeA, [In][Out] ref short LivA, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In][Out][Optional] ref int CodeB, [In][Out][Optional] ref short LivB);

		/// <summary>
		/// value1 and value2 are required, while Code and value3 through Value8 are optional. To
		/// pass value3 without Code, use named arguments.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809638)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string MDT([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string value1, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string value2, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string value3, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value4, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value5, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value6, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value7, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value8);

		/// <summary>
		/// Value is an int by value, while Ind and Srv remain short references.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809647)]
		void SetOutPrx([In] int Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809662)]
		bool WY([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// The result is a single byte, so it can only be 0 to 255.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809671)]
		byte ByteDecode([In][MarshalAs(UnmanagedType.BStr)] string CodeByte);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809680)]
		void CommandScene([In][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// ReadDimmer takes Ind by value and Srv by reference. WriteDimmer takes Register by value
		/// and passes Value and Ind by reference instead.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809681)]
		void ReadDimmer([In] short Ind, [In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809682)]
		void WriteDimmer([In] short Register, [In][Out] ref short Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// StartServer and StartWorkstation have no parameters and no result. Any failure can reach
		/// managed code only as an exception from the HRESULT.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809691)]
		void StartServer();

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809692)]
		void StartWorkstation();

		/// <summary>
		/// ISActive is marshaled as a VARIANT_BOOL in both directions, so its value after the call
		/// comes from the COM side. The int result is separate from that flag.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809693)]
		int SerchApp([In][MarshalAs(UnmanagedType.BStr)] string myName, [In][Out] ref bool ISActive);

		/// <summary>
		/// lForm is passed as an IDispatch pointer by reference. The object supplied must be
		/// exposable to COM through IDispatch, and the callee may replace the reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809719)]
		void LockMouse([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object lForm);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809720)]
		void UnlockMouse();

		/// <summary>
		/// Flag is a short input here, while Srv and the optional Value are references. The result
		/// is a VARIANT_BOOL.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809737)]
		bool Ext_Process_Flag([In] short Flag, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809746)]
		void WriteEnabledCnfDSP([In][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809747)]
		void WriteDSPSetting([In][MarshalAs(UnmanagedType.BStr)] string Code, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Id takes the place where other members use Ind, and Value is optional.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809756)]
		void MultimediaPlayer([In][MarshalAs(UnmanagedType.BStr)] string Cmd, [In][Out] ref short Id, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Value);

		/// <summary>
		/// Every string argument except the by-value key is an in/out BSTR, and the result is
		/// another BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809758)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string IntSyswin([In] short key, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string name1, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string name2, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value);

		/// <summary>
		/// CounterIn1, CounterIn2 and CounterIn3 share one signature and differ only in DispId and
		/// vtable slot.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809768)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string CounterIn1([In] short Ind, [In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809769)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string CounterIn2([In] short Ind, [In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809770)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string CounterIn3([In] short Ind, [In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809771)]
		void ReadCounter([In] short Ind, [In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809772)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ObjVersion();

		/// <summary>
		/// Value has an explicit DefaultParameterValue, while Code relies on [Optional] alone, so
		/// the two are filled in differently when omitted. NumReg is a short reference ahead of
		/// Ind.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809787)]
		int DTHP([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short NumReg, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// The result is of the Flag type, which WordDecode also returns from an int.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809788)]
		Flag HP_ReadIO([In] short Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// If Value is omitted, the call passes the string "*", because that is the
		/// DefaultParameterValue. Root, key, Section and nameValue are all required in/out strings.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809798)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string XML([In][MarshalAs(UnmanagedType.BStr)] string Registry, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Root, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string key, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Section, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In][Out][Optional][DefaultParameterValue("*"), MarshalAs(UnmanagedType.BStr)] ref string Value);

		/// <summary>
		/// Buffer is an int by value, and the result is a single-precision float.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809817)]
		float BufferCount([In] int Buffer, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Pause uses a C# default, so calls that omit it get 10 built in at compile time. Changing
		/// this default only affects callers after they are recompiled.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809819)]
		void CallFilter([In] int Pause = 10);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809830)]
		void ReadDaikinMode([In] short Index, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809841)]
		void HP_ReadConfiguration([In] int Command, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Unlike HP_ReadConfiguration, this member also requires Pwr. Value is in/out in both.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809842)]
		void HP_WriteConfiguration([In] int Command, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809843)]
		void HP_ReadChrono([In] short DayWeek, [In][Out] ref short Master, [In][Out] ref short Node, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Master is the only by-value input. The eight Hour shorts are positional references of
		/// the same type, so a misordered call compiles without warning.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809844)]
		void HP_WriteChrono([In] short Master, [In][Out] ref short Node, [In][Out] ref short Group, [In][Out] ref short Hour1, [In][Out] ref short Hour2, [In][Out] ref short Hour3, [In][Out] ref short Hour4, [In][Out] ref short Hour5, [In][Out] ref short Hour6, [In][Out] ref short Hour7, [In][Out] ref short Hour8, [In][Out] ref short DayWeek, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// IS_Slave is a VARIANT_BOOL reference. MasterIO and SlaveIO are short references ahead of
		/// Ind and Srv.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809845)]
		void ResetOneInputIO([In] short Num_Inp, [In][Out] ref short MasterIO, [In][Out] ref short SlaveIO, [In][Out] ref bool IS_Slave, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Mode is a byte by value. Attended is an optional bool reference, and Pwr has an explicit
		/// default.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809856)]
		void DMX_SetValue([In] byte Mode, [In][Out] ref short Channel, [In][Out] ref short Value, [In][Out] ref short Delay1, [In][Out] ref short Delay2, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional] ref bool Attended, [In][Out][Optional][DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809857)]
		void DMX_ReadValue([In] byte Mode, [In][Out] ref short Channel, [In][Out] ref short Ind, [In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809858)]
		void DMX_ReadDefaultValue([In] byte Mode, [In][Out] ref short Channel, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Value is a byte here, limiting it to 0 to 255, while DMX_SetValue takes Value as a
		/// short.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809859)]
		void DMX_WriteDefaultValue([In] byte Mode, [In][Out] ref short Channel, [In][Out] ref byte Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809860)]
		void DMX_Reset([In] short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// WriteValue and ReadValue share one signature, with Ind as an int reference here rather
		/// than the usual short. Data is in/out in both.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809871)]
		void WriteValue([In] int XC_Code, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Data, [In][Out] ref int Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809872)]
		void ReadValue([In] int XC_Code, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Data, [In][Out] ref int Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809873)]
		Flag WordDecode([In] int WordValue);

		/// <summary>
		/// When Master is omitted, the call passes 5, because that is the DefaultParameterValue.
		/// Enabled_PhonePass uses the same default and adds TimeFrame before VAddress.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809884)]
		void Enabled_Phone([In][MarshalAs(UnmanagedType.BStr)] string NPhone, [In][Out] ref short Activity, [In][Out] ref int VAddress, [In][Out] ref short Svr, [In][Out][Optional][DefaultParameterValue((short)5)] ref short Master, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// MasterHP is an optional bool here, while CheckPhone, ReadPhone and DeleteAllPhone
		/// declare MasterHP as a short defaulting to 0. A shared variable cannot serve both.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809885)]
		void DeleteGsmLog([In] int Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In][Out][Optional] ref bool MasterHP);

		/// <summary>
		/// When NumLog is omitted, the call passes 65535, which fits the int parameter.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809886)]
		void ReadGsmLog([In] int Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In][Out][Optional] ref bool MasterHP, [In][Out][Optional][DefaultParameterValue(65535)] ref int NumLog);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809887)]
		void CheckPhone([In][MarshalAs(UnmanagedType.BStr)] string NPhone, [In][Out] ref int Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue((short)0)] ref short MasterHP);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809888)]
		void ReadPhone([In] int Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue((short)0)] ref short MasterHP);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809889)]
		void DeleteAllPhone([In] int Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue((short)0)] ref short MasterHP);

		/// <summary>
		/// MyMonth is an optional byte reference, while MyYear and RootData are optional strings.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809890)]
		void Log_Show([In][MarshalAs(UnmanagedType.BStr)] string NameFile, [In][Out][Optional] ref byte MyMonth, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string MyYear, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string RootData);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809898)]
		void Send_SMS_HP([In][MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// WordToInteger and IntegertoWord each map one int to another int. No relation between
		/// them is shown here.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809909)]
		int WordToInteger([In] int Valore);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809910)]
		int IntegertoWord([In] int Value);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809921)]
		void Enabled_PhonePass([In][MarshalAs(UnmanagedType.BStr)] string NPhone, [In][Out] ref short Activity, [In][Out] ref short TimeFrame, [In][Out] ref int VAddress, [In][Out] ref short Svr, [In][Out][Optional][DefaultParameterValue((short)5)] ref short Master, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809932)]
		void Read_Band([In] short NBand, [In][Out] ref int Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809933)]
		void Set_Band([In] short NBand, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In][Out] ref short Address, [In][Out] ref short Svr, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// DALI_OnOff_Ballast and DALI_OnOff_Group take Value as a short. The Dimmer forms instead
		/// take level and Fade as bytes, each limited to 0 to 255.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809944)]
		void DALI_OnOff_Ballast([In] short Master, [In][Out] ref short Line, [In][Out] ref short Ballast, [In][Out] ref short Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809945)]
		void DALI_OnOff_Group([In] short Master, [In][Out] ref short Line, [In][Out] ref short Group, [In][Out] ref short Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809946)]
		void DALI_Dimmer_Ballast([In] short Master, [In][Out] ref short Line, [In][Out] ref short Ballast, [In][Out] ref byte level, [In][Out] ref byte Fade, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809947)]
		void DALI_Dimmer_Group([In] short Master, [In][Out] ref short Line, [In][Out] ref short Group, [In][Out] ref byte level, [In][Out] ref byte Fade, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// SceneL1 and SceneL2 are System.Array references, so the signature fixes neither element
		/// type nor rank, and the callee may replace either array.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809948)]
		void DALI_Go_To_Scene([In] short Master, [In][Out] ref Array SceneL1, [In][Out] ref Array SceneL2, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809949)]
		void HP_ReadStatusDALI([In] short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// All five parameters are references, with no by-value input. Cmd is an int here, while
		/// SendFillPacked declares Cmd as a short.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809968)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string FillPacket([In][Out] ref short Master, [In][Out] ref short Node, [In][Out] ref bool PacWrite, [In][Out] ref int Cmd, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string subCmd);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809979)]
		void Set_Digital_AV([In] short Master, [In][Out] ref short Zone, [In][Out] ref int Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809980)]
		void Read_Digital_AV([In] short Master, [In][Out] ref short Zone, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Command is a short reference and Value an int reference. Read_Analog_AV drops Value and
		/// keeps the rest of this order.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809981)]
		void Set_Analog_AV([In] short Master, [In][Out] ref short Zone, [In][Out] ref short Command, [In][Out] ref int Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809982)]
		void Read_Analog_AV([In] short Master, [In][Out] ref short Zone, [In][Out] ref short Command, [In][Out] ref short Ind, [In][Out] ref short Srv);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809983)]
		void Set_Scenery_AV([In] short Master, [In][Out] ref short Scenery, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809984)]
		void IR_Command_AV([In] short Master, [In][Out] ref Array IR_Command, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610809995)]
		void Reset_AV([In] short Master, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610810011)]
		int VirtualCpu_Address([In] short CPU_Address, [In][Out] ref short Master, [In][Out] ref short Node, [In][Out] ref short Srv);

		/// <summary>
		/// Value is a by-value string with a default, and Code is an optional reference, so the
		/// call may be made with no arguments. The result is a VARIANT_BOOL.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610810014)]
		bool StandbySvr([In][Optional][DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Value, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610810025)]
		void Status([In] short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Register is an int by value. Bit is a byte reference and Value a bool reference, and the
		/// int result is separate from both.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610810041)]
		int WriteBit([In] int Register, [In][Out] ref byte Bit, [In][Out] ref bool Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// SendWrite is a required bool reference, and Pwr has a non-empty DefaultParameterValue
		/// that callers receive when they omit it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610810055)]
		void SendFillPacked([In] short Master, [In][Out] ref short Node, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out] ref short Cmd, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In][Out] ref bool SendWrite, [In][Out][Optional][DefaultParameterValue("pippo"), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610810066)]
		void SendEnabled([In] short Master, [In][Out] ref short Node, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Subject and Msg are required in/out strings. Attachment has an explicit default, while
		/// Pwr relies on [Optional] alone.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610810084)]
		void Service_Email([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Subject, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Attachment, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610810095)]
		void Read_BandPhonePass([In] short Master, [In][Out] ref short NBand, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Start and stop times are split into four in/out strings (hours and minutes), unlike
		/// Set_Band, which takes one string for each.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1610810096)]
		void Set_BandPhonePass([In] short Master, [In][Out] ref short NBand, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][Optional][DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
	}
}
