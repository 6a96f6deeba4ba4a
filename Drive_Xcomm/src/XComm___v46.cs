/*
 * Declares a COM interface that managed code uses to call an existing COM object: none of its
 * members has a managed body, and the runtime forwards each call to the COM side. Arguments cross
 * as BSTR strings, 16-bit shorts, 32-bit ints, bytes, VARIANT_BOOLs, VARIANTs and SAFEARRAYs. Many
 * parameters are [In][Out] references, so the COM side can overwrite them and the caller's
 * variables hold the new values after the call. Many methods end with the same run of Ind, Srv and
 * optional Pwr, Value or Code references. A failing HRESULT from any member is raised by the
 * runtime as an exception, not returned.
 */
using System;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace Drive_Xcomm
{
	/// <summary>
	/// The Guid is the interface ID used when a COM object is cast to this type; the cast runs
	/// QueryInterface and throws InvalidCastException if the object lacks this ID. With no
	/// InterfaceType attribute the interface is treated as dual, so declaration order sets the
	/// vtable slots: inserting, removing or reordering members makes later calls land on the wrong
	/// COM method. FHidden only hides the type from type-library browsers.
	/// </summary>
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	[Guid("5AD73144-F2C6-4F51-A37A-3D8F074C4641")]
	[ComImport]
	public interface XComm___v46
	{
		/// <summary>
		/// Getter and setter carry the same DispId, the usual COM pairing of property get and put;
		/// the bool travels as a VARIANT_BOOL in both directions.
		/// </summary>
		[DispId(1745027072)]
		bool DisabledServer { [DispId(1745027072)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] get; [DispId(1745027072)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] set; }

		/// <summary>
		/// NCard goes one way, while Activity, VAddress and Svr are copied back after the call. Pwr
		/// and Delay are optional, but when supplied they are also written back into the caller's
		/// variables.
		/// </summary>
		[DispId(1610809350)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Enabled_Card([In] int NCard, [In][Out] ref short Activity, [In][Out] ref int VAddress, [In][Out] ref short Svr, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Optional][In][Out] ref short Delay);

		/// <summary>
		/// VAddress is a 32-bit int here; Svr and the optional Pwr string come back from the COM
		/// side, so reread them after the call.
		/// </summary>
		[DispId(1610809351)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void ReadCard([In] int VAddress, [In][Out] ref short Svr, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// The bool result is converted from a VARIANT_BOOL; a failed call throws instead of
		/// producing false.
		/// </summary>
		[DispId(1610809352)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		bool ConnectSRV();

		/// <summary>
		/// Same parameterless bool shape as ConnectSRV, so swapping the two declarations would swap
		/// their vtable slots and silently exchange the calls.
		/// </summary>
		[DispId(1610809353)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		bool ConnectWS();

		/// <summary>
		/// PhoneNumber is passed by value only; Msg and Pwr are BSTR references, and whatever
		/// string the COM side leaves in them replaces the caller's variable.
		/// </summary>
		[DispId(1610809359)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Send_SMS([In][MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Same four-argument layout as Send_SMS, with Address as the only one-way string; Msg, Srv
		/// and Pwr may all be changed by the call.
		/// </summary>
		[DispId(1610809360)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Send_E_Mail([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Matches Send_SMS and Send_E_Mail argument for argument, so the compiler cannot catch a
		/// call routed to the wrong one of the three.
		/// </summary>
		[DispId(1610809361)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Send_Fax([In][MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// The return is marshaled as a VARIANT into object, so its runtime type depends on what
		/// the COM side stores and should be checked before casting; an empty VARIANT arrives as
		/// null.
		/// </summary>
		[DispId(1610809367)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object LocalVoice([In][MarshalAs(UnmanagedType.BStr)] string Msg, [Optional][In][Out] ref short Voice);

		/// <summary>
		/// Same signature as LocalVoice, including the VARIANT result boxed as object and the
		/// optional Voice reference that is written back.
		/// </summary>
		[DispId(1610809368)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object VoiceOnTheNet([In][MarshalAs(UnmanagedType.BStr)] string Msg, [Optional][In][Out] ref short Voice);

		/// <summary>
		/// Port is a 32-bit int passed by reference, so values outside the usual port range pass
		/// through marshaling unchanged and any range check is left to the COM side. Msg and the
		/// optional Srv may be overwritten.
		/// </summary>
		[DispId(1610809375)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object WriteSocket([In][MarshalAs(UnmanagedType.BStr)] string IP, [In][Out] ref int Port, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out][Optional] ref short Srv);

		/// <summary>
		/// Both the argument and the result are plain BSTRs: Pass is not written back, unlike the
		/// ref Pwr arguments elsewhere, and the result is a new managed string.
		/// </summary>
		[DispId(1610809382)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SendPassword([In][MarshalAs(UnmanagedType.BStr)] string Pass);

		/// <summary>
		/// VAddress is a 16-bit short here, whereas ReadCard and ReadLogCard take an int, so
		/// addresses above 32767 cannot be passed to this method.
		/// </summary>
		[DispId(1610809389)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void ReadNumTransAux([In] short VAddress, [In][Out] ref short Srv);

		/// <summary>
		/// Srv is a ref int here, not the ref short used by most methods, so a short Srv variable
		/// cannot be passed without a separate int variable.
		/// </summary>
		[DispId(1610809390)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void ReadLogCard([In] int VAddress, [In][Out] ref int Srv);

		/// <summary>
		/// Like ReadLogCard, Srv is a 32-bit reference; Pwr is required rather than optional, so
		/// every call must supply a string.
		/// </summary>
		[DispId(1610809391)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void DeleteAllMemoryAux([In] int VAddress, [In][Out] ref int Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// The short comes back as the return value rather than through a ref argument, so it is
		/// limited to the 16-bit range.
		/// </summary>
		[DispId(1610809399)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		short MaxSrv();

		/// <summary>
		/// Another parameterless short getter declared right after MaxSrv; their relative order is
		/// part of the vtable layout.
		/// </summary>
		[DispId(1610809400)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		short MaxPlc();

		/// <summary>
		/// Ind is passed by value and Srv by reference, and the result is a 32-bit int, wider than
		/// the short index that selects it.
		/// </summary>
		[DispId(1610809401)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		int PlcType([In] short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Address, Ind and Srv are required; ShortDt, Value and Code are optional references.
		/// ShortDt crosses as a VARIANT_BOOL, and every ref argument as well as the int result can
		/// differ after the call.
		/// </summary>
		[DispId(1610809402)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		int DT([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out] ref bool ShortDt, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Address is a short here, while DT takes a string; the BSTR result and the optional Value
		/// and Code strings all come back from the COM side.
		/// </summary>
		[DispId(1610809403)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string WK0([In] short Address, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Uses the string Address plus ref Ind and Srv triple shared with PLC_OUT, EV and MX; the
		/// bool result is converted from a VARIANT_BOOL.
		/// </summary>
		[DispId(1610809406)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		bool PLC_IN([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Identical signature to PLC_IN, so mixing the two up still compiles; only the DispId and
		/// the vtable slot tell them apart.
		/// </summary>
		[DispId(1610809407)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		bool PLC_OUT([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Extends the Address, Ind, Srv triple with optional Value and Code strings and returns a
		/// bool; MY, WL and WY share this exact signature.
		/// </summary>
		[DispId(1610809410)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		bool WR([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Same arguments as WR but returns a 32-bit int instead of a bool, so the two cannot be
		/// swapped without changing how the result is handled.
		/// </summary>
		[DispId(1610809411)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		int SV([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Only the Address, Ind, Srv triple, with an int result; no optional arguments are
		/// declared.
		/// </summary>
		[DispId(1610809412)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		int EV([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Unlike WK0 there is no Srv argument, so only Address and the optional Value and Code
		/// strings reach the COM side.
		/// </summary>
		[DispId(1610809413)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string WK1([In] short Address, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Same signature as PLC_IN and PLC_OUT; Ind and Srv are written back after the call.
		/// </summary>
		[DispId(1610809414)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		bool MX([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Shares its exact signature with WR, WL and WY, so only the method chosen determines
		/// which DispId is invoked.
		/// </summary>
		[DispId(1610809415)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		bool MY([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Address is a short, not a string as in MX; Ind and Srv are references that come back
		/// from the call.
		/// </summary>
		[DispId(1610809416)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		bool IH([In] short Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// The short-address counterpart of the WR shape, with optional Value and Code strings and
		/// a bool result.
		/// </summary>
		[DispId(1610809417)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		bool OH([In] short Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Same signature as WR and MY; the optional strings are written back when supplied.
		/// </summary>
		[DispId(1610809420)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		bool WL([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Same six parameters and int result as DT, including the optional ShortDt flag marshaled
		/// as a VARIANT_BOOL.
		/// </summary>
		[DispId(1610809421)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		int LDT([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out] ref bool ShortDt, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Ind is one-way and Srv is a reference; Value and Code are optional strings, and the
		/// result is a bool.
		/// </summary>
		[DispId(1610809422)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		bool K0([In] short Ind, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// K0 without the Srv argument: only Ind and the two optional strings are passed.
		/// </summary>
		[DispId(1610809423)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		bool K1([In] short Ind, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Point is the only required argument and is passed by value; no Ind or Srv is passed, and
		/// the BSTR result is separate from the optional Value and Code references.
		/// </summary>
		[DispId(1610809439)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string DataPoint([In][MarshalAs(UnmanagedType.BStr)] string Point, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// One BSTR in by value and one BSTR out, so Msg is not changed in the caller.
		/// </summary>
		[DispId(1610809455)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string Send_Log([In][MarshalAs(UnmanagedType.BStr)] string Msg);

		/// <summary>
		/// The third parameterless short getter beside MaxSrv and MaxPlc, limited to the 16-bit
		/// range.
		/// </summary>
		[DispId(1610809463)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		short MaxEny();

		/// <summary>
		/// Ind selects by value; Srv is written back and the result comes as a BSTR.
		/// </summary>
		[DispId(1610809472)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string EnergyData([In] short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Value is the leading one-way string, while Ind and Srv are references and Code is
		/// optional; the result is a BSTR.
		/// </summary>
		[DispId(1610809473)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string AuxEnergy([In][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Takes and returns a short; VirtualAddress takes a short but returns an int, so the two
		/// differ in result width.
		/// </summary>
		[DispId(1610809474)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		short CPU_Address([In] short Address, [In][Out] ref short Srv);

		/// <summary>
		/// Num_card is one-way; level, Data and Ora are required string references, and XData1 and
		/// XData2 are optional ones. The short result is returned separately from them.
		/// </summary>
		[DispId(1610809482)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		short Local_card([In][MarshalAs(UnmanagedType.BStr)] string Num_card, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string level, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Data, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Ora, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string XData1, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string XData2);

		/// <summary>
		/// Inizio and Fine are string references and Address and Svr are short references; Set_Band
		/// has the same parameter types in the same order.
		/// </summary>
		[DispId(1610809483)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Set_Fasce([In] short Num_Fascia, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Fine, [In][Out] ref short Address, [In][Out] ref short Svr, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Code is a 32-bit int passed by value; Srv and the optional Data string may be replaced
		/// by the call.
		/// </summary>
		[DispId(1610809491)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Busy([In] int Code, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Data);

		/// <summary>
		/// NameFile is by value only; Srv is the single optional argument, and it is still written
		/// back when supplied.
		/// </summary>
		[DispId(1610809492)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void FrameCapture([In][MarshalAs(UnmanagedType.BStr)] string NameFile, [Optional][In][Out] ref short Srv);

		/// <summary>
		/// TimeRecorder is a short, so it cannot exceed 32767; NameFile is a reference here, unlike
		/// in FrameCapture.
		/// </summary>
		[DispId(1610809493)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void VideoCapture([In] short TimeRecorder, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string NameFile, [Optional][In][Out] ref short Srv);

		/// <summary>
		/// Value is a 16-bit short passed by value; SetLowerLimit has the same signature, so only
		/// the method chosen tells the two apart.
		/// </summary>
		[DispId(1610809494)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void SetUpperLimit([In] short Value, [Optional][In][Out] ref short Srv);

		/// <summary>
		/// Mirrors SetUpperLimit exactly; calling the wrong one compiles without warning.
		/// </summary>
		[DispId(1610809495)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void SetLowerLimit([In] short Value, [Optional][In][Out] ref short Srv);

		/// <summary>
		/// Destination is a 32-bit int; NameFile is a reference and Srv is optional.
		/// </summary>
		[DispId(1610809496)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void MyVideo([In] int Destination, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string NameFile, [Optional][In][Out] ref short Srv);

		/// <summary>
		/// Widens a short CPU_Address input to an int result; Srv is written back.
		/// </summary>
		[DispId(1610809502)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		int VirtualAddress([In] short CPU_Address, [In][Out] ref short Srv);

		/// <summary>
		/// The result is a 32-bit float; Process is a 32-bit int passed by value.
		/// </summary>
		[DispId(1610809507)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		float TaskTime([In] int Process, [In][Out] ref short Srv);

		/// <summary>
		/// A single BSTR command in and a BSTR result out, with no Srv or index argument.
		/// </summary>
		[DispId(1610809508)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SysCnf([In][MarshalAs(UnmanagedType.BStr)] string Command);

		/// <summary>
		/// Address is a short passed by value; Ind and Srv are references, and the result is a
		/// BSTR.
		/// </summary>
		[DispId(1610809521)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string MSV([In] short Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// MSV plus optional Value and Code string references, still returning a BSTR.
		/// </summary>
		[DispId(1610809522)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string MEV([In] short Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Pwr is required here, so every call must pass a string; Srv is written back.
		/// </summary>
		[DispId(1610809530)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void ResetInput([In] short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// ValueLed is one-way, but ValueBuzzer, Ind, Srv and Pwr are all references that may
		/// change.
		/// </summary>
		[DispId(1610809538)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void SetLedPRX([In] short ValueLed, [In][Out] ref short ValueBuzzer, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Num_Inp is one-way; Pwr is required, unlike the optional Pwr of many neighbouring
		/// methods.
		/// </summary>
		[DispId(1610809546)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void ResetOneInput([In] short Num_Inp, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Value is a one-way string, and TimeOFF is a short so it is bounded by 32767;
		/// WriteDSPBackLight shares this signature.
		/// </summary>
		[DispId(1610809554)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void WriteDSPBuzzer([In][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out] ref short TimeOFF, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Same parameters as WriteDSPBuzzer in the same order, so the two are told apart only by
		/// method.
		/// </summary>
		[DispId(1610809555)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void WriteDSPBackLight([In][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out] ref short TimeOFF, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Only Msg is by value; the eight short references after it are each copied back, so reuse
		/// of these variables across calls carries over any values the COM side wrote.
		/// </summary>
		[DispId(1610809556)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void DSPWriteMsg([In][MarshalAs(UnmanagedType.BStr)] string Msg, [In][Out] ref short Num_Line, [In][Out] ref short LineMode, [In][Out] ref short BuzzMode, [In][Out] ref short BuzzTime, [In][Out] ref short LedMode, [In][Out] ref short LedTime, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// The first line is by value while the second and third lines are references; the trailing
		/// short settings match DSPWriteMsg minus Num_Line.
		/// </summary>
		[DispId(1610809557)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void DSPWrite3Msg([In][MarshalAs(UnmanagedType.BStr)] string MsgL1, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In][Out] ref short LineMode, [In][Out] ref short BuzzMode, [In][Out] ref short BuzzTime, [In][Out] ref short LedMode, [In][Out] ref short LedTime, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// DSPWrite3Msg with a fourth line reference added before the same trailing settings;
		/// argument order must match exactly, since all the short references have the same type.
		/// </summary>
		[DispId(1610809558)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void DSPWrite4Msg([In][MarshalAs(UnmanagedType.BStr)] string MsgL1, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In][Out] ref short LineMode, [In][Out] ref short BuzzMode, [In][Out] ref short BuzzTime, [In][Out] ref short LedMode, [In][Out] ref short LedTime, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Ind is one-way; Srv and the optional Pwr are written back.
		/// </summary>
		[DispId(1610809559)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void ReadDisplay([In] short Ind, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Button is a one-way short; Ind and Srv are references and Pwr is optional.
		/// </summary>
		[DispId(1610809567)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void ResetButtonDSP([In] short Button, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Command is one-way; the optional Value string is a reference and the result is a
		/// separate BSTR.
		/// </summary>
		[DispId(1610809584)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SysCnfAux([In][MarshalAs(UnmanagedType.BStr)] string Command, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value);

		/// <summary>
		/// Same signature as SysCnfAux, so only the method chosen decides which DispId runs.
		/// </summary>
		[DispId(1610809585)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SysCnfPlc([In][MarshalAs(UnmanagedType.BStr)] string Command, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value);

		/// <summary>
		/// The only argument is a one-way BSTR and there is no result; failures show up only as
		/// exceptions.
		/// </summary>
		[DispId(1610809586)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void ProcessName([In][MarshalAs(UnmanagedType.BStr)] string Name);

		/// <summary>
		/// WordOut is a string reference, so the caller's string may be replaced after the call.
		/// </summary>
		[DispId(1610809594)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void SetAllOutput([In][Out][MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Code is a 32-bit int; Value and Pwr are optional string references.
		/// </summary>
		[DispId(1610809595)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void SubCode([In] int Code, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Value is a short passed by value; Ind and Srv are references and Pwr is optional.
		/// </summary>
		[DispId(1610809596)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void ReadLogCassaforte([In] short Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// CodeImp is the only by-value argument; the seven required references and the optional
		/// int Data1 and Data2 may all change, and the result is a BSTR.
		/// </summary>
		[DispId(1610809618)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string WriteCard([In] int CodeImp, [In][Out] ref int CardNum, [In][Out] ref short level, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In][Out] ref short Timeframes, [Optional][In][Out] ref int Data1, [Optional][In][Out] ref int Data2);

		/// <summary>
		/// CodeA and LivA are required, while Pwr, CodeB and LivB are optional, so a single-code
		/// call can leave out the B pair.
		/// </summary>
		[DispId(1610809627)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void WriteValidCode([In] int CodeA, [In][Out] ref short LivA, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Optional][In][Out] ref int CodeB, [Optional][In][Out] ref short LivB);

		/// <summary>
		/// Address is one-way; value1, value2, Ind and Srv are required references, and Code plus
		/// value3 to Value8 are optional string references, with the result as a BSTR.
		/// </summary>
		[DispId(1610809638)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string MDT([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string value1, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string value2, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Code, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string value3, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value4, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value5, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value6, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value7, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value8);

		/// <summary>
		/// Value is a 32-bit int passed by value; Ind and Srv are references and Pwr is optional.
		/// </summary>
		[DispId(1610809647)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void SetOutPrx([In] int Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// The fourth member with the WR signature; the optional strings are written back when
		/// supplied.
		/// </summary>
		[DispId(1610809662)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		bool WY([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// The result is a byte, so only 0 to 255 can be returned; CodeByte is a one-way BSTR.
		/// </summary>
		[DispId(1610809671)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		byte ByteDecode([In][MarshalAs(UnmanagedType.BStr)] string CodeByte);

		/// <summary>
		/// Value is a one-way string; Ind and Srv come back from the call and Pwr is optional.
		/// </summary>
		[DispId(1610809680)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void CommandScene([In][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Ind is one-way and Srv is the only reference; nothing is returned directly.
		/// </summary>
		[DispId(1610809681)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void ReadDimmer([In] short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Register is one-way, but Value is a short reference, so the caller's value may be
		/// replaced after the write.
		/// </summary>
		[DispId(1610809682)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void WriteDimmer([In] short Register, [In][Out] ref short Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Takes no arguments and returns nothing; StartWorkstation has the same empty signature in
		/// the next vtable slot.
		/// </summary>
		[DispId(1610809691)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void StartServer();

		/// <summary>
		/// Parameterless like StartServer; swapping their declarations would swap which COM method
		/// each name reaches.
		/// </summary>
		[DispId(1610809692)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void StartWorkstation();

		/// <summary>
		/// ISActive is a bool reference marshaled as a VARIANT_BOOL and written back; the int
		/// result is separate.
		/// </summary>
		[DispId(1610809693)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		int SerchApp([In][MarshalAs(UnmanagedType.BStr)] string myName, [In][Out] ref bool ISActive);

		/// <summary>
		/// lForm is passed as an IDispatch reference, so the object must expose IDispatch and the
		/// caller's reference may be replaced after the call.
		/// </summary>
		[DispId(1610809719)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void LockMouse([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object lForm);

		/// <summary>
		/// Takes no arguments; it is declared directly after LockMouse.
		/// </summary>
		[DispId(1610809720)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void UnlockMouse();

		/// <summary>
		/// Flag is a one-way short; Srv and the optional Value string are references and the result
		/// is a bool.
		/// </summary>
		[DispId(1610809737)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		bool Ext_Process_Flag([In] short Flag, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value);

		/// <summary>
		/// Value is one-way; Ind and Srv are references and Pwr is optional.
		/// </summary>
		[DispId(1610809746)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void WriteEnabledCnfDSP([In][MarshalAs(UnmanagedType.BStr)] string Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Same signature as WriteEnabledCnfDSP, with the one-way string named Code.
		/// </summary>
		[DispId(1610809747)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void WriteDSPSetting([In][MarshalAs(UnmanagedType.BStr)] string Code, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Cmd is one-way; Id and Srv are short references and Value is an optional string
		/// reference.
		/// </summary>
		[DispId(1610809756)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void MultimediaPlayer([In][MarshalAs(UnmanagedType.BStr)] string Cmd, [In][Out] ref short Id, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value);

		/// <summary>
		/// key is a one-way short; the four string references may all be rewritten, and the result
		/// is a separate BSTR.
		/// </summary>
		[DispId(1610809758)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string IntSyswin([In] short key, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string name1, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string name2, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value);

		/// <summary>
		/// Ind is one-way and Srv is a reference; CounterIn2 and CounterIn3 share this signature.
		/// </summary>
		[DispId(1610809768)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string CounterIn1([In] short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Same signature as CounterIn1; the methods differ only by DispId and vtable slot.
		/// </summary>
		[DispId(1610809769)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string CounterIn2([In] short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// The third of the CounterIn members, again with a BSTR result.
		/// </summary>
		[DispId(1610809770)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string CounterIn3([In] short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Takes the same Ind and Srv pair as the CounterIn methods but returns nothing directly.
		/// </summary>
		[DispId(1610809771)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void ReadCounter([In] short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Takes no arguments and returns a BSTR converted to a managed string.
		/// </summary>
		[DispId(1610809772)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ObjVersion();

		/// <summary>
		/// NumReg, Ind and Srv are required references; Value has a declared empty-string default
		/// that the compiler inserts when a caller omits it, and Code is optional.
		/// </summary>
		[DispId(1610809787)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		int DTHP([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out] ref short NumReg, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][DefaultParameterValue("")][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Returns a Flag value; Address is a one-way short and Ind and Srv are written back.
		/// </summary>
		[DispId(1610809788)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		Flag HP_ReadIO([In] short Address, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Registry is one-way; Root, key, Section and nameValue are required string references,
		/// and Value has a declared default that the compiler inserts when omitted.
		/// </summary>
		[DispId(1610809798)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string XML([In][MarshalAs(UnmanagedType.BStr)] string Registry, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Root, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string key, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Section, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string nameValue, [Optional][DefaultParameterValue("*")][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value);

		/// <summary>
		/// Buffer is a one-way int and the result is a 32-bit float; Ind and Srv are references.
		/// </summary>
		[DispId(1610809817)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		float BufferCount([In] int Buffer, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Pause uses a C# default of 10, which the compiler copies into each calling assembly at
		/// compile time, so changing it here only affects callers once they are rebuilt.
		/// </summary>
		[DispId(1610809819)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void CallFilter([In] int Pause = 10);

		/// <summary>
		/// Index is one-way; Ind and Srv are references and Pwr is optional.
		/// </summary>
		[DispId(1610809830)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void ReadDaikinMode([In] short Index, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Command is a 32-bit int; Value is a string reference, so any text the call leaves in it
		/// replaces the caller's variable.
		/// </summary>
		[DispId(1610809841)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void HP_ReadConfiguration([In] int Command, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// The write counterpart of HP_ReadConfiguration, adding a required Pwr reference after
		/// Srv.
		/// </summary>
		[DispId(1610809842)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void HP_WriteConfiguration([In] int Command, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// DayWeek is one-way; Master, Node, Ind and Srv are short references.
		/// </summary>
		[DispId(1610809843)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void HP_ReadChrono([In] short DayWeek, [In][Out] ref short Master, [In][Out] ref short Node, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Master is one-way; the fourteen short references that follow share one type, so an
		/// argument placed in the wrong position still compiles. Pwr is required.
		/// </summary>
		[DispId(1610809844)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void HP_WriteChrono([In] short Master, [In][Out] ref short Node, [In][Out] ref short Group, [In][Out] ref short Hour1, [In][Out] ref short Hour2, [In][Out] ref short Hour3, [In][Out] ref short Hour4, [In][Out] ref short Hour5, [In][Out] ref short Hour6, [In][Out] ref short Hour7, [In][Out] ref short Hour8, [In][Out] ref short DayWeek, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// IS_Slave is a bool reference marshaled as a VARIANT_BOOL; MasterIO and SlaveIO are both
		/// short references, so their order must not be swapped.
		/// </summary>
		[DispId(1610809845)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void ResetOneInputIO([In] short Num_Inp, [In][Out] ref short MasterIO, [In][Out] ref short SlaveIO, [In][Out] ref bool IS_Slave, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Mode is a byte, so only 0 to 255 can be passed; Attended is optional, and Pwr has a
		/// declared default the compiler inserts when omitted.
		/// </summary>
		[DispId(1610809856)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void DMX_SetValue([In] byte Mode, [In][Out] ref short Channel, [In][Out] ref short Value, [In][Out] ref short Delay1, [In][Out] ref short Delay2, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out] ref bool Attended, [Optional][DefaultParameterValue("")][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Same Mode, Channel, Ind and Srv shape as DMX_ReadDefaultValue; the two are told apart
		/// only by method.
		/// </summary>
		[DispId(1610809857)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void DMX_ReadValue([In] byte Mode, [In][Out] ref short Channel, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Identical signature to DMX_ReadValue.
		/// </summary>
		[DispId(1610809858)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void DMX_ReadDefaultValue([In] byte Mode, [In][Out] ref short Channel, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Value is a byte reference, unlike the short Value of DMX_SetValue, so it is limited to 0
		/// to 255.
		/// </summary>
		[DispId(1610809859)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void DMX_WriteDefaultValue([In] byte Mode, [In][Out] ref short Channel, [In][Out] ref byte Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][DefaultParameterValue("")][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Ind is one-way and Srv a reference; Pwr falls back to its declared default when omitted.
		/// </summary>
		[DispId(1610809860)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void DMX_Reset([In] short Ind, [In][Out] ref short Srv, [Optional][DefaultParameterValue("")][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Ind is a 32-bit int reference here, not a short; ReadValue has the same signature.
		/// </summary>
		[DispId(1610809871)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void WriteValue([In] int XC_Code, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Data, [In][Out] ref int Ind, [In][Out] ref short Srv, [Optional][DefaultParameterValue("")][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Same parameters as WriteValue; Data is a reference, so whatever string the call leaves
		/// in it replaces the caller's variable.
		/// </summary>
		[DispId(1610809872)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void ReadValue([In] int XC_Code, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Data, [In][Out] ref int Ind, [In][Out] ref short Srv, [Optional][DefaultParameterValue("")][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Takes a one-way int and returns a Flag value; nothing is written back.
		/// </summary>
		[DispId(1610809873)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		Flag WordDecode([In] int WordValue);

		/// <summary>
		/// Master has a declared default of 5 that the compiler inserts when omitted; Pwr is
		/// optional.
		/// </summary>
		[DispId(1610809884)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Enabled_Phone([In][MarshalAs(UnmanagedType.BStr)] string NPhone, [In][Out] ref short Activity, [In][Out] ref int VAddress, [In][Out] ref short Svr, [Optional][DefaultParameterValue((short)5)][In][Out] ref short Master, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// MasterHP is an optional bool reference here, while CheckPhone, ReadPhone and
		/// DeleteAllPhone declare MasterHP as a short.
		/// </summary>
		[DispId(1610809885)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void DeleteGsmLog([In] int Ind, [In][Out] ref short Srv, [Optional][DefaultParameterValue("")][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Optional][In][Out] ref bool MasterHP);

		/// <summary>
		/// NumLog has a declared default of 65535, which fits because it is a 32-bit int; a short
		/// could not hold it.
		/// </summary>
		[DispId(1610809886)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void ReadGsmLog([In] int Ind, [In][Out] ref short Srv, [Optional][DefaultParameterValue("")][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Optional][In][Out] ref bool MasterHP, [Optional][DefaultParameterValue(65535)][In][Out] ref int NumLog);

		/// <summary>
		/// MasterHP is a short with a declared default of 0; Ind is a 32-bit int reference.
		/// </summary>
		[DispId(1610809887)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void CheckPhone([In][MarshalAs(UnmanagedType.BStr)] string NPhone, [In][Out] ref int Ind, [In][Out] ref short Srv, [Optional][DefaultParameterValue((short)0)][In][Out] ref short MasterHP);

		/// <summary>
		/// Ind is a one-way int; Srv and the optional MasterHP are references.
		/// </summary>
		[DispId(1610809888)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void ReadPhone([In] int Ind, [In][Out] ref short Srv, [Optional][DefaultParameterValue((short)0)][In][Out] ref short MasterHP);

		/// <summary>
		/// Same signature as ReadPhone.
		/// </summary>
		[DispId(1610809889)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void DeleteAllPhone([In] int Ind, [In][Out] ref short Srv, [Optional][DefaultParameterValue((short)0)][In][Out] ref short MasterHP);

		/// <summary>
		/// NameFile is one-way; MyMonth is an optional byte reference and MyYear and RootData are
		/// optional string references.
		/// </summary>
		[DispId(1610809890)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Log_Show([In][MarshalAs(UnmanagedType.BStr)] string NameFile, [Optional][In][Out] ref byte MyMonth, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string MyYear, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string RootData);

		/// <summary>
		/// Same layout as Send_SMS with an Ind reference inserted before Srv, so positional calls
		/// written for Send_SMS will not fit.
		/// </summary>
		[DispId(1610809898)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Send_SMS_HP([In][MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Takes and returns a 32-bit int; IntegertoWord has the same signature.
		/// </summary>
		[DispId(1610809909)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		int WordToInteger([In] int Valore);

		/// <summary>
		/// Same int-to-int signature as WordToInteger, so the compiler cannot tell a swapped call.
		/// </summary>
		[DispId(1610809910)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		int IntegertoWord([In] int Value);

		/// <summary>
		/// Enabled_Phone with a TimeFrame short reference inserted after Activity; Master again
		/// defaults to 5.
		/// </summary>
		[DispId(1610809921)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Enabled_PhonePass([In][MarshalAs(UnmanagedType.BStr)] string NPhone, [In][Out] ref short Activity, [In][Out] ref short TimeFrame, [In][Out] ref int VAddress, [In][Out] ref short Svr, [Optional][DefaultParameterValue((short)5)][In][Out] ref short Master, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// NBand is one-way and Ind is a 32-bit int reference; Pwr uses its declared default when
		/// omitted.
		/// </summary>
		[DispId(1610809932)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Read_Band([In] short NBand, [In][Out] ref int Ind, [In][Out] ref short Srv, [Optional][DefaultParameterValue("")][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Same parameter types and order as Set_Fasce; StartHour and StopHour are string
		/// references.
		/// </summary>
		[DispId(1610809933)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Set_Band([In] short NBand, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In][Out] ref short Address, [In][Out] ref short Svr, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Master is one-way; Line, Ballast and Value are short references that may be changed.
		/// </summary>
		[DispId(1610809944)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void DALI_OnOff_Ballast([In] short Master, [In][Out] ref short Line, [In][Out] ref short Ballast, [In][Out] ref short Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][DefaultParameterValue("")][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Same signature as DALI_OnOff_Ballast with Group in place of Ballast.
		/// </summary>
		[DispId(1610809945)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void DALI_OnOff_Group([In] short Master, [In][Out] ref short Line, [In][Out] ref short Group, [In][Out] ref short Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][DefaultParameterValue("")][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// level and Fade are byte references, so each is limited to 0 to 255.
		/// </summary>
		[DispId(1610809946)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void DALI_Dimmer_Ballast([In] short Master, [In][Out] ref short Line, [In][Out] ref short Ballast, [In][Out] ref byte level, [In][Out] ref byte Fade, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][DefaultParameterValue("")][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Same signature as DALI_Dimmer_Ballast with Group in place of Ballast.
		/// </summary>
		[DispId(1610809947)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void DALI_Dimmer_Group([In] short Master, [In][Out] ref short Line, [In][Out] ref short Group, [In][Out] ref byte level, [In][Out] ref byte Fade, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][DefaultParameterValue("")][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// SceneL1 and SceneL2 are System.Array references, marshaled as SAFEARRAYs in both
		/// directions, so the arrays may be replaced by the call.
		/// </summary>
		[DispId(1610809948)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void DALI_Go_To_Scene([In] short Master, [In][Out] ref Array SceneL1, [In][Out] ref Array SceneL2, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][DefaultParameterValue("")][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Ind is one-way and Srv is the only reference.
		/// </summary>
		[DispId(1610809949)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void HP_ReadStatusDALI([In] short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Every parameter is a reference, including the bool PacWrite; the result is a separate
		/// BSTR.
		/// </summary>
		[DispId(1610809968)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string FillPacket([In][Out] ref short Master, [In][Out] ref short Node, [In][Out] ref bool PacWrite, [In][Out] ref int Cmd, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string subCmd);

		/// <summary>
		/// Value is a 32-bit int reference; Pwr uses its declared default when omitted.
		/// </summary>
		[DispId(1610809979)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Set_Digital_AV([In] short Master, [In][Out] ref short Zone, [In][Out] ref int Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][DefaultParameterValue("")][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// The read counterpart of Set_Digital_AV without Value or Pwr.
		/// </summary>
		[DispId(1610809980)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Read_Digital_AV([In] short Master, [In][Out] ref short Zone, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Adds a Command short reference before the int Value of Set_Digital_AV.
		/// </summary>
		[DispId(1610809981)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Set_Analog_AV([In] short Master, [In][Out] ref short Zone, [In][Out] ref short Command, [In][Out] ref int Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][DefaultParameterValue("")][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Matches Set_Analog_AV minus Value and Pwr.
		/// </summary>
		[DispId(1610809982)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Read_Analog_AV([In] short Master, [In][Out] ref short Zone, [In][Out] ref short Command, [In][Out] ref short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Scenery is a short reference; Pwr uses its declared default when omitted.
		/// </summary>
		[DispId(1610809983)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Set_Scenery_AV([In] short Master, [In][Out] ref short Scenery, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][DefaultParameterValue("")][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// IR_Command is a System.Array reference marshaled as a SAFEARRAY and may be replaced by
		/// the call.
		/// </summary>
		[DispId(1610809984)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void IR_Command_AV([In] short Master, [In][Out] ref Array IR_Command, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][DefaultParameterValue("")][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Master is one-way; Ind and Srv are references and Pwr is optional.
		/// </summary>
		[DispId(1610809995)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Reset_AV([In] short Master, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][DefaultParameterValue("")][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Master and Node are short references alongside Srv; the result is a 32-bit int.
		/// </summary>
		[DispId(1610810011)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		int VirtualCpu_Address([In] short CPU_Address, [In][Out] ref short Master, [In][Out] ref short Node, [In][Out] ref short Srv);

		/// <summary>
		/// Value is [In] only with a declared default, so it is never written back; Code is an
		/// optional reference.
		/// </summary>
		[DispId(1610810014)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		bool StandbySvr([Optional][DefaultParameterValue("")][In][MarshalAs(UnmanagedType.BStr)] string Value, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Ind is one-way and Srv is the only reference.
		/// </summary>
		[DispId(1610810025)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Status([In] short Ind, [In][Out] ref short Srv);

		/// <summary>
		/// Register is a one-way int; Bit is a byte reference and Value a bool reference marshaled
		/// as a VARIANT_BOOL.
		/// </summary>
		[DispId(1610810041)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		int WriteBit([In] int Register, [In][Out] ref byte Bit, [In][Out] ref bool Value, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Code);

		/// <summary>
		/// Cmd here is a short reference, whereas FillPacket takes Cmd as an int. Pwr has its own
		/// declared default, inserted by the compiler when omitted.
		/// </summary>
		[DispId(1610810055)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void SendFillPacked([In] short Master, [In][Out] ref short Node, [In][Out] ref short Ind, [In][Out] ref short Srv, [In][Out] ref short Cmd, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In][Out] ref bool SendWrite, [Optional][DefaultParameterValue("pippo")][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Master is one-way; Node, Ind and Srv are references and Pwr is optional.
		/// </summary>
		[DispId(1610810066)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void SendEnabled([In] short Master, [In][Out] ref short Node, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][DefaultParameterValue("")][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// Subject and Msg are string references; Attachment has a declared default and Pwr is
		/// optional.
		/// </summary>
		[DispId(1610810084)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Service_Email([In][MarshalAs(UnmanagedType.BStr)] string Address, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Subject, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string Msg, [In][Out] ref short Srv, [Optional][DefaultParameterValue("")][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Attachment, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// NBand is a short reference here, while Read_Band passes NBand by value.
		/// </summary>
		[DispId(1610810095)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Read_BandPhonePass([In] short Master, [In][Out] ref short NBand, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][DefaultParameterValue("")][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);

		/// <summary>
		/// The four hour and minute strings are references in start-then-stop order; all are
		/// strings, so a swapped order still compiles.
		/// </summary>
		[DispId(1610810096)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		void Set_BandPhonePass([In] short Master, [In][Out] ref short NBand, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In][Out] ref short Ind, [In][Out] ref short Srv, [Optional][DefaultParameterValue("")][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Pwr);
	}
}
