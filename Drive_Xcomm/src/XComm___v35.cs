/*
 * Declares the managed view of an existing COM interface, so the program can call a COM object
 * through the runtime-callable wrapper that the runtime builds for it. No member has a C# body:
 * the runtime forwards each call to the COM object and marshals every argument as its attributes
 * direct, as 16-bit or 32-bit integers, BSTR strings, VARIANT_BOOL flags, VARIANT results or
 * SAFEARRAYs. Many methods take a Srv or Svr value, often with Ind, Value, Code or Pwr, by
 * reference, so the COM side can write results back into the caller's own variables. Any state
 * kept between calls lives inside the COM object, not in this managed code, and the interface
 * itself declares no way to create that object.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace Drive_Xcomm
{
	/// <summary>
	/// ComImport with this Guid makes the runtime treat the interface as the COM interface with
	/// that IID, which it queries on the COM object when a cast or call needs it. With no
	/// InterfaceType attribute the interface is taken as dual, so early-bound calls use vtable
	/// slots that follow IDispatch's in declaration order. Moving, inserting or removing a member
	/// shifts every later slot and sends calls to the wrong COM method, so order, signatures and
	/// the Guid must stay as they are.
	/// </summary>
	[TypeLibType(16)]
	[Guid("5E891F1A-3A22-4467-86A7-05840FCDDE8A")]
	[ComImport]
	public interface XComm___v35
	{
		/// <summary>
		/// Read-write property whose getter and setter share one DispId; both cross the boundary as
		/// VARIANT_BOOL, a 16-bit value where true is -1 and false is 0, which the marshaler
		/// converts to and from a C# bool. Nothing in managed code holds the value; every get or
		/// set is a call into the COM object.
		/// </summary>
		[DispId(1745027072)]
		bool DisabledServer
		{
			[DispId(1745027072)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.VariantBool)]
			get;
			[DispId(1745027072)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: MarshalAs(UnmanagedType.VariantBool)]
			[param: In]
			set;
		}

		/// <summary>
		/// NCard goes in by value, while Activity, VAddress, Svr, Pwr and Delay are in/out by
		/// reference, so the caller's variables may hold new values once the call returns. VAddress
		/// crosses as a 32-bit integer and the three short values as 16-bit ones. Pwr and Delay
		/// carry [Optional], so a C# caller may leave them out.
		/// </summary>
		[DispId(1610809350)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Enabled_Card([In] int NCard, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Activity, [MarshalAs(UnmanagedType.I4)][In][Out] ref int VAddress, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Svr, [Optional][MarshalAs(UnmanagedType.BStr)][In][Out] ref string Pwr, [MarshalAs(UnmanagedType.I2)][Optional][In][Out] ref short Delay);

		/// <summary>
		/// Only Svr and the optional Pwr can come back changed here, because VAddress is passed by
		/// value as a 32-bit int.
		/// </summary>
		[DispId(1610809351)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ReadCard([In] int VAddress, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Svr, [Optional][MarshalAs(UnmanagedType.BStr)][In][Out] ref string Pwr);

		/// <summary>
		/// No member sets PreserveSig, so a failing HRESULT from the COM object surfaces as an
		/// exception rather than as a false result; the bool here is the VARIANT_BOOL the COM
		/// method returned on success.
		/// </summary>
		[DispId(1610809352)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool ConnectSRV();

		/// <summary>
		/// Same shape as ConnectSRV: no arguments and a VARIANT_BOOL result converted to bool.
		/// </summary>
		[DispId(1610809353)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool ConnectWS();

		/// <summary>
		/// The first string goes in by value only, while Msg, Srv and Pwr are in/out by reference
		/// and none is optional, so a caller must supply all four. Send_SMS_HP further down also
		/// inserts an Ind between Msg and Srv.
		/// </summary>
		[DispId(1610809359)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Send_SMS([MarshalAs(UnmanagedType.BStr)][In] string PhoneNumber, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Msg, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Pwr);

		/// <summary>
		/// Send_E_Mail and Send_Fax have exactly Send_SMS's parameter layout, so the compiler
		/// cannot catch a call aimed at the wrong one of the three; only the DispId and vtable slot
		/// tell them apart.
		/// </summary>
		[DispId(1610809360)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Send_E_Mail([MarshalAs(UnmanagedType.BStr)][In] string Address, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Msg, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Pwr);

		[DispId(1610809361)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Send_Fax([MarshalAs(UnmanagedType.BStr)][In] string FaxNumber, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Msg, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Pwr);

		/// <summary>
		/// UnmanagedType.Struct on an object return means a VARIANT, so the managed type of the
		/// result depends on what the COM object puts in it, and an empty VARIANT arrives as null.
		/// Callers need to test the result before casting it. Voice is an optional 16-bit in/out
		/// value.
		/// </summary>
		[DispId(1610809367)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object LocalVoice([MarshalAs(UnmanagedType.BStr)][In] string Msg, [MarshalAs(UnmanagedType.I2)][Optional][In][Out] ref short Voice);

		/// <summary>
		/// Same parameters and VARIANT result as LocalVoice; only the DispId and vtable position
		/// differ.
		/// </summary>
		[DispId(1610809368)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object VoiceOnTheNet([MarshalAs(UnmanagedType.BStr)][In] string Msg, [MarshalAs(UnmanagedType.I2)][Optional][In][Out] ref short Voice);

		/// <summary>
		/// Port crosses as a 32-bit integer by reference and Msg as a BSTR by reference, so either
		/// may be rewritten by the COM side. Srv is optional here and the result is again a
		/// VARIANT.
		/// </summary>
		[DispId(1610809375)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object WriteSocket([MarshalAs(UnmanagedType.BStr)][In] string IP, [MarshalAs(UnmanagedType.I4)][In][Out] ref int Port, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Msg, [MarshalAs(UnmanagedType.I2)][Optional][In][Out] ref short Srv);

		/// <summary>
		/// The returned BSTR is copied into a managed string and freed by the marshaler, so the
		/// caller owns no unmanaged memory afterwards; a null BSTR comes back as a null string.
		/// </summary>
		[DispId(1610809382)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SendPassword([MarshalAs(UnmanagedType.BStr)][In] string Pass);

		/// <summary>
		/// VAddress is a short here, while ReadCard, ReadLogCard and DeleteAllMemoryAux take it as
		/// an int. An int variable must be cast before it is passed, and an unchecked cast keeps
		/// only the low 16 bits, so 40000 arrives as -25536.
		/// </summary>
		[DispId(1610809389)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ReadNumTransAux([In] short VAddress, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv);

		/// <summary>
		/// Srv is a 32-bit int in this method and in DeleteAllMemoryAux, unlike the 16-bit Srv
		/// elsewhere. Because a ref argument must match its type exactly, a short Srv variable
		/// cannot be passed here and a separate int is needed.
		/// </summary>
		[DispId(1610809390)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ReadLogCard([In] int VAddress, [MarshalAs(UnmanagedType.I4)][In][Out] ref int Srv);

		/// <summary>
		/// Pwr is required here, with no [Optional], and it is passed by reference together with
		/// the int Srv.
		/// </summary>
		[DispId(1610809391)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DeleteAllMemoryAux([In] int VAddress, [MarshalAs(UnmanagedType.I4)][In][Out] ref int Srv, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Pwr);

		/// <summary>
		/// A short return with no MarshalAs crosses as a plain 16-bit integer; MaxPlc and MaxEny
		/// work the same way.
		/// </summary>
		[DispId(1610809399)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		short MaxSrv();

		[DispId(1610809400)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		short MaxPlc();

		/// <summary>
		/// Ind goes in by value as a 16-bit integer, only Srv is by reference, and the result is a
		/// 32-bit int.
		/// </summary>
		[DispId(1610809401)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int PlcType([MarshalAs(UnmanagedType.I2)][In] short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv);

		/// <summary>
		/// DT and LDT have identical parameter lists and both return a 32-bit int. ShortDt crosses
		/// as VARIANT_BOOL and, like Value and Code, is optional and in/out, so an omitted argument
		/// gets no write-back.
		/// </summary>
		[DispId(1610809402)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int DT([MarshalAs(UnmanagedType.BStr)][In] string Address, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.VariantBool)][Optional][In][Out] ref bool ShortDt, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Value, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Code);

		/// <summary>
		/// Address is a 16-bit value passed by value rather than a string. The result is a BSTR
		/// converted to a managed string, and Value and Code are optional in/out strings.
		/// </summary>
		[DispId(1610809403)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string WK0([In] short Address, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Value, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Code);

		/// <summary>
		/// PLC_IN, PLC_OUT and MX share one signature, an address string in and Ind and Srv by
		/// reference, with a VARIANT_BOOL result, so arguments meant for one are accepted by the
		/// others.
		/// </summary>
		[DispId(1610809406)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool PLC_IN([MarshalAs(UnmanagedType.BStr)][In] string Address, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv);

		/// <summary>
		/// Identical in layout to PLC_IN; only the DispId and slot differ.
		/// </summary>
		[DispId(1610809407)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool PLC_OUT([MarshalAs(UnmanagedType.BStr)][In] string Address, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv);

		/// <summary>
		/// WR, MY, WL and WY share this signature: an address string, Ind and Srv by reference,
		/// optional Value and Code strings, and a bool result. SV has the same parameters but
		/// returns a 32-bit int.
		/// </summary>
		[DispId(1610809410)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool WR([MarshalAs(UnmanagedType.BStr)][In] string Address, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Value, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Code);

		/// <summary>
		/// Same parameters as WR, but the result is a 32-bit integer instead of a VARIANT_BOOL.
		/// </summary>
		[DispId(1610809411)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int SV([MarshalAs(UnmanagedType.BStr)][In] string Address, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Value, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Code);

		/// <summary>
		/// Takes the same three leading parameters as PLC_IN but returns a 32-bit int rather than a
		/// bool.
		/// </summary>
		[DispId(1610809412)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int EV([MarshalAs(UnmanagedType.BStr)][In] string Address, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv);

		/// <summary>
		/// Unlike WK0 there is no Srv: only the by-value short Address and the optional in/out
		/// Value and Code, with a BSTR result.
		/// </summary>
		[DispId(1610809413)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string WK1([In] short Address, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Value, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Code);

		/// <summary>
		/// Same signature as PLC_IN and PLC_OUT: an address string and Ind and Srv by reference,
		/// with a VARIANT_BOOL result.
		/// </summary>
		[DispId(1610809414)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool MX([MarshalAs(UnmanagedType.BStr)][In] string Address, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv);

		/// <summary>
		/// Matches WR's parameter list exactly, so positional arguments line up the same way for
		/// both.
		/// </summary>
		[DispId(1610809415)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool MY([MarshalAs(UnmanagedType.BStr)][In] string Address, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Value, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Code);

		/// <summary>
		/// IH and OH take the address as a 16-bit value by value rather than as a string, then Ind
		/// and Srv by reference; OH adds the optional Value and Code.
		/// </summary>
		[DispId(1610809416)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool IH([In] short Address, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv);

		/// <summary>
		/// Same as IH plus optional Value and Code strings that the COM side may rewrite.
		/// </summary>
		[DispId(1610809417)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool OH([In] short Address, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Value, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Code);

		/// <summary>
		/// Same signature as WR and WY: an address string, Ind and Srv by reference, and optional
		/// Value and Code.
		/// </summary>
		[DispId(1610809420)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool WL([MarshalAs(UnmanagedType.BStr)][In] string Address, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Value, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Code);

		/// <summary>
		/// Parameter list identical to DT, including the optional VARIANT_BOOL ShortDt, with a
		/// 32-bit int result.
		/// </summary>
		[DispId(1610809421)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int LDT([MarshalAs(UnmanagedType.BStr)][In] string Address, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.VariantBool)][Optional][In][Out] ref bool ShortDt, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Value, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Code);

		/// <summary>
		/// Ind is passed by value here, not by reference, so any change the COM side makes to it is
		/// not seen. K1 drops Srv and keeps only Ind, Value and Code.
		/// </summary>
		[DispId(1610809422)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool K0([In] short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Value, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Code);

		/// <summary>
		/// Has no Srv at all; besides the by-value Ind only the optional Value and Code can come
		/// back changed.
		/// </summary>
		[DispId(1610809423)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool K1([In] short Ind, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Value, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Code);

		/// <summary>
		/// Point goes in by value as a BSTR, Value and Code are optional in/out strings, and the
		/// result is a BSTR.
		/// </summary>
		[DispId(1610809439)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string DataPoint([MarshalAs(UnmanagedType.BStr)][In] string Point, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Value, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Code);

		/// <summary>
		/// One BSTR in by value and one BSTR back, with no reference parameters, so the call
		/// changes none of the caller's variables.
		/// </summary>
		[DispId(1610809455)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string Send_Log([MarshalAs(UnmanagedType.BStr)][In] string Msg);

		/// <summary>
		/// Returns a 16-bit integer with no arguments, the same shape as MaxSrv and MaxPlc.
		/// </summary>
		[DispId(1610809463)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		short MaxEny();

		/// <summary>
		/// Ind goes in by value with an explicit I2, matching the default for short, and the result
		/// is a BSTR.
		/// </summary>
		[DispId(1610809472)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string EnergyData([MarshalAs(UnmanagedType.I2)][In] short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv);

		/// <summary>
		/// Unlike the WR family, Value here is the first, required and by-value argument, followed
		/// by Ind and Srv by reference and an optional Code. Positional calls copied from WR would
		/// put arguments in the wrong places.
		/// </summary>
		[DispId(1610809473)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string AuxEnergy([MarshalAs(UnmanagedType.BStr)][In] string Value, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Code);

		/// <summary>
		/// Takes a 16-bit address by value and returns a 16-bit value. VirtualAddress takes a short
		/// named CPU_Address and returns a 32-bit int, and VirtualCpu_Address adds Master and Node
		/// by reference.
		/// </summary>
		[DispId(1610809474)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		short CPU_Address([In] short Address, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv);

		/// <summary>
		/// Returns a 16-bit value; level, Data and Ora are required in/out strings and XData1 and
		/// XData2 optional ones. Num_card is the only by-value argument.
		/// </summary>
		[DispId(1610809482)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		short Local_card([MarshalAs(UnmanagedType.BStr)][In] string Num_card, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string level, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Data, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Ora, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string XData1, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string XData2);

		/// <summary>
		/// Same parameter layout as Set_Band further down: a by-value short index, two in/out
		/// strings, Address and Svr by reference and an optional Pwr.
		/// </summary>
		[DispId(1610809483)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Set_Fasce([In] short Num_Fascia, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Inizio, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Fine, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Address, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Svr, [Optional][MarshalAs(UnmanagedType.BStr)][In][Out] ref string Pwr);

		/// <summary>
		/// Code is a 32-bit int by value, Srv is in/out and Data is an optional in/out string.
		/// </summary>
		[DispId(1610809491)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Busy([In] int Code, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Data);

		/// <summary>
		/// Srv is optional here, unlike in most methods above, so the call may be made with only
		/// the file name string.
		/// </summary>
		[DispId(1610809492)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void FrameCapture([MarshalAs(UnmanagedType.BStr)][In] string NameFile, [MarshalAs(UnmanagedType.I2)][Optional][In][Out] ref short Srv);

		/// <summary>
		/// TimeRecorder is a by-value 16-bit value, NameFile is in/out so the COM side may replace
		/// the name, and Srv is optional.
		/// </summary>
		[DispId(1610809493)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void VideoCapture([In] short TimeRecorder, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string NameFile, [MarshalAs(UnmanagedType.I2)][Optional][In][Out] ref short Srv);

		/// <summary>
		/// SetUpperLimit and SetLowerLimit share this shape: a 16-bit value by value and an
		/// optional Srv by reference.
		/// </summary>
		[DispId(1610809494)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetUpperLimit([In] short Value, [MarshalAs(UnmanagedType.I2)][Optional][In][Out] ref short Srv);

		/// <summary>
		/// Identical shape to SetUpperLimit; only the DispId and slot differ.
		/// </summary>
		[DispId(1610809495)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetLowerLimit([In] short Value, [MarshalAs(UnmanagedType.I2)][Optional][In][Out] ref short Srv);

		/// <summary>
		/// Destination is a 32-bit int by value, NameFile is in/out and Srv optional, like
		/// VideoCapture with a different first argument type.
		/// </summary>
		[DispId(1610809496)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void MyVideo([In] int Destination, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string NameFile, [MarshalAs(UnmanagedType.I2)][Optional][In][Out] ref short Srv);

		/// <summary>
		/// Returns a 32-bit value from a 16-bit argument, so results beyond the short range can
		/// come back even though the input is a short.
		/// </summary>
		[DispId(1610809502)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int VirtualAddress([In] short CPU_Address, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv);

		/// <summary>
		/// Returns a 32-bit float with no MarshalAs; Process is a 32-bit int by value.
		/// </summary>
		[DispId(1610809507)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		float TaskTime([In] int Process, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv);

		/// <summary>
		/// A single BSTR command in and a BSTR result out. SysCnfAux and SysCnfPlc keep this shape
		/// and add an optional Value by reference.
		/// </summary>
		[DispId(1610809508)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SysCnf([MarshalAs(UnmanagedType.BStr)][In] string Command);

		/// <summary>
		/// MSV and MEV take a 16-bit address by value and Ind and Srv by reference and return a
		/// BSTR; MEV adds optional Value and Code.
		/// </summary>
		[DispId(1610809521)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string MSV([In] short Address, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv);

		[DispId(1610809522)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string MEV([In] short Address, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Value, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Code);

		/// <summary>
		/// Pwr is required here with no [Optional], so callers must pass a string variable for it
		/// as well as Srv.
		/// </summary>
		[DispId(1610809530)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ResetInput([In] short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Pwr);

		/// <summary>
		/// ValueLed is by value but ValueBuzzer is by reference, so the two similar values are
		/// passed differently, and Pwr is required.
		/// </summary>
		[DispId(1610809538)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetLedPRX([In] short ValueLed, [MarshalAs(UnmanagedType.I2)][In][Out] ref short ValueBuzzer, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Pwr);

		/// <summary>
		/// Num_Inp is by value while Ind, Srv and Pwr are all in/out, with Pwr required.
		/// </summary>
		[DispId(1610809546)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ResetOneInput([In] short Num_Inp, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Pwr);

		/// <summary>
		/// WriteDSPBuzzer and WriteDSPBackLight share this layout: a by-value string, TimeOFF, Ind
		/// and Srv as in/out shorts, and an optional Pwr.
		/// </summary>
		[DispId(1610809554)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void WriteDSPBuzzer([MarshalAs(UnmanagedType.BStr)][In] string Value, [MarshalAs(UnmanagedType.I2)][In][Out] ref short TimeOFF, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Pwr);

		[DispId(1610809555)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void WriteDSPBackLight([MarshalAs(UnmanagedType.BStr)][In] string Value, [MarshalAs(UnmanagedType.I2)][In][Out] ref short TimeOFF, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// Eight 16-bit values are passed by reference. Because this is a COM interface, C# lets
		/// callers omit ref and pass plain values; the compiler then copies them into hidden
		/// temporaries, so any value the COM side writes back is lost.
		/// </summary>
		[DispId(1610809556)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DSPWriteMsg([MarshalAs(UnmanagedType.BStr)][In] string Msg, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Num_Line, [MarshalAs(UnmanagedType.I2)][In][Out] ref short LineMode, [MarshalAs(UnmanagedType.I2)][In][Out] ref short BuzzMode, [MarshalAs(UnmanagedType.I2)][In][Out] ref short BuzzTime, [MarshalAs(UnmanagedType.I2)][In][Out] ref short LedMode, [MarshalAs(UnmanagedType.I2)][In][Out] ref short LedTime, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// Only MsgL1 is by value; MsgL2 and MsgL3 are in/out BSTRs, followed by the same mode,
		/// time, Ind, Srv and Pwr parameters as DSPWriteMsg but without Num_Line.
		/// </summary>
		[DispId(1610809557)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DSPWrite3Msg([MarshalAs(UnmanagedType.BStr)][In] string MsgL1, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string MsgL2, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string MsgL3, [MarshalAs(UnmanagedType.I2)][In][Out] ref short LineMode, [MarshalAs(UnmanagedType.I2)][In][Out] ref short BuzzMode, [MarshalAs(UnmanagedType.I2)][In][Out] ref short BuzzTime, [MarshalAs(UnmanagedType.I2)][In][Out] ref short LedMode, [MarshalAs(UnmanagedType.I2)][In][Out] ref short LedTime, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// Twelve parameters: DSPWrite3Msg's list with a fourth in/out string MsgL4 inserted after
		/// MsgL3, which shifts every later positional argument by one.
		/// </summary>
		[DispId(1610809558)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DSPWrite4Msg([MarshalAs(UnmanagedType.BStr)][In] string MsgL1, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string MsgL2, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string MsgL3, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string MsgL4, [MarshalAs(UnmanagedType.I2)][In][Out] ref short LineMode, [MarshalAs(UnmanagedType.I2)][In][Out] ref short BuzzMode, [MarshalAs(UnmanagedType.I2)][In][Out] ref short BuzzTime, [MarshalAs(UnmanagedType.I2)][In][Out] ref short LedMode, [MarshalAs(UnmanagedType.I2)][In][Out] ref short LedTime, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// Ind is by value, Srv is in/out and Pwr is optional.
		/// </summary>
		[DispId(1610809559)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ReadDisplay([In] short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// Button is by value, and Ind, Srv and an optional Pwr follow by reference.
		/// </summary>
		[DispId(1610809567)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ResetButtonDSP([In] short Button, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// Command goes in by value and Value is an optional in/out BSTR, so the COM side can
		/// return data both in Value and in the BSTR result.
		/// </summary>
		[DispId(1610809584)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SysCnfAux([MarshalAs(UnmanagedType.BStr)][In] string Command, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Value);

		/// <summary>
		/// Same signature as SysCnfAux; only the DispId and slot differ.
		/// </summary>
		[DispId(1610809585)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SysCnfPlc([MarshalAs(UnmanagedType.BStr)][In] string Command, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Value);

		/// <summary>
		/// One by-value BSTR and no result, so the call hands data to the COM object and reports
		/// nothing back except a possible exception.
		/// </summary>
		[DispId(1610809586)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ProcessName([MarshalAs(UnmanagedType.BStr)][In] string Name);

		/// <summary>
		/// WordOut is passed by reference, so the string variable may be replaced by the COM side;
		/// Pwr is optional.
		/// </summary>
		[DispId(1610809594)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetAllOutput([MarshalAs(UnmanagedType.BStr)][In][Out] ref string WordOut, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// Code is a 32-bit int by value; Value and Pwr are both optional in/out strings.
		/// </summary>
		[DispId(1610809595)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SubCode([In] int Code, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Value, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// Value is a by-value 16-bit integer, followed by the common Ind, Srv and optional Pwr.
		/// </summary>
		[DispId(1610809596)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ReadLogCassaforte([In] short Value, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// Nine parameters with mixed widths: CardNum, Data1 and Data2 cross as 32-bit ints, level
		/// and Timeframes as 16-bit ones, and three strings in between. The result is a BSTR, and
		/// only Data1 and Data2 are optional.
		/// </summary>
		[DispId(1610809618)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string WriteCard([In] int CodeImp, [MarshalAs(UnmanagedType.I4)][In][Out] ref int CardNum, [MarshalAs(UnmanagedType.I2)][In][Out] ref short level, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string FlagControl, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string DateScad, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string HourScad, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Timeframes, [MarshalAs(UnmanagedType.I4)][Optional][In][Out] ref int Data1, [MarshalAs(UnmanagedType.I4)][Optional][In][Out] ref int Data2);

		/// <summary>
		/// CodeA is required and by value, but its counterpart CodeB is optional and by reference;
		/// LivA is required and LivB optional. Pwr sits between the A and B groups.
		/// </summary>
		[DispId(1610809627)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void WriteValidCode([In] int CodeA, [MarshalAs(UnmanagedType.I2)][In][Out] ref short LivA, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Pwr, [MarshalAs(UnmanagedType.I4)][Optional][In][Out] ref int CodeB, [MarshalAs(UnmanagedType.I2)][Optional][In][Out] ref short LivB);

		/// <summary>
		/// value1 and value2 are required, while Code and value3 to Value8 are optional in/out
		/// strings. C# named arguments must match these names exactly, including the lower-case
		/// value3 beside Value4.
		/// </summary>
		[DispId(1610809638)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string MDT([MarshalAs(UnmanagedType.BStr)][In] string Address, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string value1, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string value2, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Code, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string value3, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Value4, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Value5, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Value6, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Value7, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Value8);

		/// <summary>
		/// Value is a 32-bit int by value, followed by Ind, Srv and an optional Pwr.
		/// </summary>
		[DispId(1610809647)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetOutPrx([In] int Value, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// Same parameters and VARIANT_BOOL result as WR, MY and WL.
		/// </summary>
		[DispId(1610809662)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool WY([MarshalAs(UnmanagedType.BStr)][In] string Address, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Value, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Code);

		/// <summary>
		/// Returns an unsigned 8-bit byte with no MarshalAs from one BSTR argument.
		/// </summary>
		[DispId(1610809671)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		byte ByteDecode([MarshalAs(UnmanagedType.BStr)][In] string CodeByte);

		/// <summary>
		/// Value is a by-value BSTR, followed by Ind, Srv and an optional Pwr, all by reference.
		/// </summary>
		[DispId(1610809680)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CommandScene([MarshalAs(UnmanagedType.BStr)][In] string Value, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// Ind is by value and only Srv is passed by reference.
		/// </summary>
		[DispId(1610809681)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ReadDimmer([In] short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv);

		/// <summary>
		/// Register is by value, while Value, Ind, Srv and the optional Pwr are in/out 16-bit
		/// values or a string.
		/// </summary>
		[DispId(1610809682)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void WriteDimmer([In] short Register, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Value, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// No arguments and no result; StartWorkstation has the same shape, so failures surface
		/// only as exceptions.
		/// </summary>
		[DispId(1610809691)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void StartServer();

		[DispId(1610809692)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void StartWorkstation();

		/// <summary>
		/// ISActive crosses as VARIANT_BOOL by reference, so the caller's bool may be set by the
		/// COM side, and the result is a 32-bit int.
		/// </summary>
		[DispId(1610809693)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int SerchApp([MarshalAs(UnmanagedType.BStr)][In] string myName, [MarshalAs(UnmanagedType.VariantBool)][In][Out] ref bool ISActive);

		/// <summary>
		/// lForm is marshaled as an IDispatch pointer passed by reference, so the object given must
		/// be one the marshaler can expose through IDispatch, and the reference may be replaced on
		/// return. UnlockMouse takes no arguments.
		/// </summary>
		[DispId(1610809719)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void LockMouse([MarshalAs(UnmanagedType.IDispatch)][In][Out] ref object lForm);

		[DispId(1610809720)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void UnlockMouse();

		/// <summary>
		/// Flag is a by-value 16-bit value; Srv and the optional Value are in/out, and the result
		/// is a VARIANT_BOOL converted to bool.
		/// </summary>
		[DispId(1610809737)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool Ext_Process_Flag([In] short Flag, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Value);

		/// <summary>
		/// WriteEnabledCnfDSP and WriteDSPSetting share this layout: a by-value string, Ind and Srv
		/// by reference, and an optional Pwr.
		/// </summary>
		[DispId(1610809746)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void WriteEnabledCnfDSP([MarshalAs(UnmanagedType.BStr)][In] string Value, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Pwr);

		[DispId(1610809747)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void WriteDSPSetting([MarshalAs(UnmanagedType.BStr)][In] string Code, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// Cmd is by value, Id and Srv are in/out shorts and Value is an optional in/out string.
		/// </summary>
		[DispId(1610809756)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void MultimediaPlayer([MarshalAs(UnmanagedType.BStr)][In] string Cmd, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Id, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Value);

		/// <summary>
		/// key is by value and name1, name2, nameValue and Value are all required in/out strings,
		/// with a BSTR result.
		/// </summary>
		[DispId(1610809758)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string IntSyswin([In] short key, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string name1, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string name2, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string nameValue, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Value);

		/// <summary>
		/// CounterIn1, CounterIn2 and CounterIn3 have identical signatures, a by-value Ind and an
		/// in/out Srv with a BSTR result, and differ only by DispId and slot.
		/// </summary>
		[DispId(1610809768)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string CounterIn1([In] short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv);

		[DispId(1610809769)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string CounterIn2([In] short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv);

		[DispId(1610809770)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string CounterIn3([In] short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv);

		/// <summary>
		/// Ind carries an explicit I2, which matches the default for short, and no result is
		/// returned.
		/// </summary>
		[DispId(1610809771)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ReadCounter([MarshalAs(UnmanagedType.I2)][In] short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv);

		/// <summary>
		/// No arguments, with a BSTR result converted to a managed string.
		/// </summary>
		[DispId(1610809772)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ObjVersion();

		/// <summary>
		/// Value has DefaultParameterValue(""), so an omitted Value sends an empty string, while an
		/// omitted Code gets no explicit default. NumReg, Ind and Srv are in/out 16-bit values and
		/// the result is a 32-bit int.
		/// </summary>
		[DispId(1610809787)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int DTHP([MarshalAs(UnmanagedType.BStr)][In] string Address, [MarshalAs(UnmanagedType.I2)][In][Out] ref short NumReg, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("")][Optional][In][Out] ref string Value, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Code);

		/// <summary>
		/// Returns a Flag with no MarshalAs on the result, so the marshaler uses that type's
		/// default rule; Address is by value and Ind and Srv are in/out.
		/// </summary>
		[DispId(1610809788)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		Flag HP_ReadIO([In] short Address, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv);

		/// <summary>
		/// Root, key, Section and nameValue are required in/out strings. Value defaults to "*" when
		/// omitted, so leaving it out sends that string rather than an empty one.
		/// </summary>
		[DispId(1610809798)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string XML([MarshalAs(UnmanagedType.BStr)][In] string Registry, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Root, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string key, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Section, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string nameValue, [MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("*")][Optional][In][Out] ref string Value);

		/// <summary>
		/// Returns a 32-bit float; Buffer is a 32-bit int by value, followed by Ind and Srv by
		/// reference.
		/// </summary>
		[DispId(1610809817)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		float BufferCount([In] int Buffer, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv);

		/// <summary>
		/// Pause is an ordinary by-value int with a C# default, so CallFilter() sends 10, and no
		/// value comes back to the caller.
		/// </summary>
		[DispId(1610809819)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CallFilter([In] int Pause = 10);

		[DispId(1610809830)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ReadDaikinMode([In] short Index, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// The read variant takes no Pwr, while HP_WriteConfiguration below requires one; both pass
		/// Value by reference so it can carry data either way.
		/// </summary>
		[DispId(1610809841)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void HP_ReadConfiguration([In] int Command, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Value, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv);

		[DispId(1610809842)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void HP_WriteConfiguration([In] int Command, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Value, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Pwr);

		/// <summary>
		/// DayWeek comes first and by value here, but HP_WriteChrono takes it by reference near the
		/// end of its list, so positional arguments cannot be copied between the two calls.
		/// </summary>
		[DispId(1610809843)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void HP_ReadChrono([In] short DayWeek, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Master, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Node, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv);

		/// <summary>
		/// Fifteen parameters: Master by value, then Node, Group, Hour1 to Hour8, DayWeek, Ind and
		/// Srv as in/out shorts, and a required Pwr.
		/// </summary>
		[DispId(1610809844)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void HP_WriteChrono([In] short Master, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Node, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Group, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Hour1, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Hour2, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Hour3, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Hour4, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Hour5, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Hour6, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Hour7, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Hour8, [MarshalAs(UnmanagedType.I2)][In][Out] ref short DayWeek, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Pwr);

		/// <summary>
		/// IS_Slave crosses as VARIANT_BOOL by reference among the in/out shorts, and Pwr is
		/// required.
		/// </summary>
		[DispId(1610809845)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ResetOneInputIO([In] short Num_Inp, [MarshalAs(UnmanagedType.I2)][In][Out] ref short MasterIO, [MarshalAs(UnmanagedType.I2)][In][Out] ref short SlaveIO, [MarshalAs(UnmanagedType.VariantBool)][In][Out] ref bool IS_Slave, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Pwr);

		/// <summary>
		/// Mode is a byte passed by value with no MarshalAs. Attended is an optional VARIANT_BOOL,
		/// and Pwr defaults to an empty string when omitted.
		/// </summary>
		[DispId(1610809856)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DMX_SetValue([In] byte Mode, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Channel, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Value, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Delay1, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Delay2, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.VariantBool)][Optional][In][Out] ref bool Attended, [MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("")][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// DMX_ReadValue and DMX_ReadDefaultValue share this layout: a by-value byte Mode and
		/// Channel, Ind and Srv by reference.
		/// </summary>
		[DispId(1610809857)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DMX_ReadValue([In] byte Mode, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Channel, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv);

		[DispId(1610809858)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DMX_ReadDefaultValue([In] byte Mode, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Channel, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv);

		/// <summary>
		/// Value is a byte marshaled as U1 here, while DMX_SetValue passes its Value as a 16-bit
		/// short, so the two calls need different variable types.
		/// </summary>
		[DispId(1610809859)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DMX_WriteDefaultValue([In] byte Mode, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Channel, [MarshalAs(UnmanagedType.U1)][In][Out] ref byte Value, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("")][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// Ind is by value, Srv is in/out and Pwr defaults to an empty string.
		/// </summary>
		[DispId(1610809860)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DMX_Reset([In] short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("")][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// WriteValue and ReadValue share this layout, with Ind as a 32-bit int by reference rather
		/// than the 16-bit Ind used elsewhere; Pwr defaults to an empty string.
		/// </summary>
		[DispId(1610809871)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void WriteValue([In] int XC_Code, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Data, [MarshalAs(UnmanagedType.I4)][In][Out] ref int Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("")][Optional][In][Out] ref string Pwr);

		[DispId(1610809872)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ReadValue([In] int XC_Code, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Data, [MarshalAs(UnmanagedType.I4)][In][Out] ref int Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("")][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// Takes a 32-bit int by value and returns a Flag, like HP_ReadIO.
		/// </summary>
		[DispId(1610809873)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		Flag WordDecode([In] int WordValue);

		/// <summary>
		/// Master has DefaultParameterValue((short)5), so an omitted Master sends 5. Pwr follows as
		/// optional with no explicit default.
		/// </summary>
		[DispId(1610809884)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Enabled_Phone([MarshalAs(UnmanagedType.BStr)][In] string NPhone, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Activity, [MarshalAs(UnmanagedType.I4)][In][Out] ref int VAddress, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Svr, [MarshalAs(UnmanagedType.I2)][DefaultParameterValue((short)5)][Optional][In][Out] ref short Master, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// MasterHP is a bool with no MarshalAs, so the interop default for bool parameters
		/// applies, whereas elsewhere bools carry an explicit VariantBool.
		/// </summary>
		[DispId(1610809885)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DeleteGsmLog([In] int Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("")][Optional][In][Out] ref string Pwr, [Optional][In][Out] ref bool MasterHP);

		/// <summary>
		/// NumLog defaults to 65535 when omitted, which fits in the 32-bit int it is marshaled as;
		/// MasterHP is again a bool without MarshalAs.
		/// </summary>
		[DispId(1610809886)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ReadGsmLog([In] int Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("")][Optional][In][Out] ref string Pwr, [Optional][In][Out] ref bool MasterHP, [DefaultParameterValue(65535)][MarshalAs(UnmanagedType.I4)][Optional][In][Out] ref int NumLog);

		/// <summary>
		/// MasterHP is a 16-bit short defaulting to 0 here, but a bool in DeleteGsmLog and
		/// ReadGsmLog, so the same name needs different argument types.
		/// </summary>
		[DispId(1610809887)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CheckPhone([MarshalAs(UnmanagedType.BStr)][In] string NPhone, [MarshalAs(UnmanagedType.I4)][In][Out] ref int Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.I2)][DefaultParameterValue((short)0)][Optional][In][Out] ref short MasterHP);

		/// <summary>
		/// Ind is a 32-bit int by value, and MasterHP is an optional short that defaults to 0.
		/// </summary>
		[DispId(1610809888)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ReadPhone([In] int Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [DefaultParameterValue((short)0)][MarshalAs(UnmanagedType.I2)][Optional][In][Out] ref short MasterHP);

		/// <summary>
		/// Same signature as ReadPhone: an int Ind, an in/out Srv and an optional short MasterHP
		/// defaulting to 0.
		/// </summary>
		[DispId(1610809889)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DeleteAllPhone([In] int Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [DefaultParameterValue((short)0)][MarshalAs(UnmanagedType.I2)][Optional][In][Out] ref short MasterHP);

		/// <summary>
		/// MyMonth is an optional byte with no MarshalAs, so it crosses as an unsigned 8-bit value,
		/// while MyYear and RootData are optional strings.
		/// </summary>
		[DispId(1610809890)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Log_Show([MarshalAs(UnmanagedType.BStr)][In] string NameFile, [Optional][In][Out] ref byte MyMonth, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string MyYear, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string RootData);

		/// <summary>
		/// Unlike Send_SMS, this adds Ind by reference between Msg and Srv, so arguments cannot be
		/// moved across by position; all five are required.
		/// </summary>
		[DispId(1610809898)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Send_SMS_HP([MarshalAs(UnmanagedType.BStr)][In] string PhoneNumber, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Msg, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Pwr);

		/// <summary>
		/// Takes and returns a 32-bit int; IntegertoWord has the same shape, and its lower-case t
		/// must be typed as declared.
		/// </summary>
		[DispId(1610809909)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int WordToInteger([In] int Valore);

		[DispId(1610809910)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int IntegertoWord([In] int Value);

		/// <summary>
		/// Enabled_Phone's list with TimeFrame inserted between Activity and VAddress, so every
		/// later positional argument sits one place further on; Master again defaults to 5.
		/// </summary>
		[DispId(1610809921)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Enabled_PhonePass([MarshalAs(UnmanagedType.BStr)][In] string NPhone, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Activity, [MarshalAs(UnmanagedType.I2)][In][Out] ref short TimeFrame, [MarshalAs(UnmanagedType.I4)][In][Out] ref int VAddress, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Svr, [MarshalAs(UnmanagedType.I2)][DefaultParameterValue((short)5)][Optional][In][Out] ref short Master, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// Ind is a 32-bit int by reference here and Pwr defaults to an empty string.
		/// </summary>
		[DispId(1610809932)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Read_Band([In] short NBand, [MarshalAs(UnmanagedType.I4)][In][Out] ref int Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("")][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// Same layout as Set_Fasce: a by-value short, two in/out time strings, Address and Svr by
		/// reference and an optional Pwr.
		/// </summary>
		[DispId(1610809933)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Set_Band([In] short NBand, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string StartHour, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string StopHour, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Address, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Svr, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// DALI_OnOff_Ballast and DALI_OnOff_Group share this layout, with the third argument named
		/// Ballast or Group; Master is by value and Pwr defaults to an empty string.
		/// </summary>
		[DispId(1610809944)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DALI_OnOff_Ballast([MarshalAs(UnmanagedType.I2)][In] short Master, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Line, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ballast, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Value, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("")][Optional][In][Out] ref string Pwr);

		[DispId(1610809945)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DALI_OnOff_Group([MarshalAs(UnmanagedType.I2)][In] short Master, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Line, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Group, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Value, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("")][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// level and Fade are bytes marshaled as I1, one 8-bit value each, while Line, Ballast, Ind
		/// and Srv are 16-bit; DALI_Dimmer_Group has the same layout with Group in place of
		/// Ballast.
		/// </summary>
		[DispId(1610809946)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DALI_Dimmer_Ballast([MarshalAs(UnmanagedType.I2)][In] short Master, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Line, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ballast, [MarshalAs(UnmanagedType.I1)][In][Out] ref byte level, [MarshalAs(UnmanagedType.I1)][In][Out] ref byte Fade, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("")][Optional][In][Out] ref string Pwr);

		[DispId(1610809947)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DALI_Dimmer_Group([MarshalAs(UnmanagedType.I2)][In] short Master, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Line, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Group, [MarshalAs(UnmanagedType.I1)][In][Out] ref byte level, [MarshalAs(UnmanagedType.I1)][In][Out] ref byte Fade, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("")][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// SceneL1 and SceneL2 are System.Array values with no MarshalAs, so they cross by
		/// reference as SAFEARRAYs and the COM side may hand back different arrays.
		/// </summary>
		[DispId(1610809948)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DALI_Go_To_Scene([In] short Master, [In][Out] ref Array SceneL1, [In][Out] ref Array SceneL2, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("")][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// Ind is by value and only Srv is in/out.
		/// </summary>
		[DispId(1610809949)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void HP_ReadStatusDALI([In] short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv);

		/// <summary>
		/// Every parameter is in/out, PacWrite as VARIANT_BOOL and Cmd as a 32-bit int, with a BSTR
		/// result. SendFillPacked takes Cmd as a 16-bit short and in a different position.
		/// </summary>
		[DispId(1610809968)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string FillPacket([MarshalAs(UnmanagedType.I2)][In][Out] ref short Master, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Node, [MarshalAs(UnmanagedType.VariantBool)][In][Out] ref bool PacWrite, [MarshalAs(UnmanagedType.I4)][In][Out] ref int Cmd, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string subCmd);

		/// <summary>
		/// Value is a 32-bit int by reference; Read_Digital_AV keeps Master and Zone but drops
		/// Value and Pwr.
		/// </summary>
		[DispId(1610809979)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Set_Digital_AV([In] short Master, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Zone, [MarshalAs(UnmanagedType.I4)][In][Out] ref int Value, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("")][Optional][In][Out] ref string Pwr);

		[DispId(1610809980)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Read_Digital_AV([In] short Master, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Zone, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv);

		/// <summary>
		/// Command is a 16-bit in/out value and Value a 32-bit one; Read_Analog_AV keeps Zone and
		/// Command but drops Value and Pwr.
		/// </summary>
		[DispId(1610809981)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Set_Analog_AV([In] short Master, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Zone, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Command, [MarshalAs(UnmanagedType.I4)][In][Out] ref int Value, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("")][Optional][In][Out] ref string Pwr);

		[DispId(1610809982)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Read_Analog_AV([In] short Master, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Zone, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Command, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv);

		/// <summary>
		/// Scenery is a 16-bit in/out value and Pwr defaults to an empty string.
		/// </summary>
		[DispId(1610809983)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Set_Scenery_AV([In] short Master, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Scenery, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("")][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// IR_Command is a System.Array passed by reference as a SAFEARRAY, like the scene arrays
		/// of DALI_Go_To_Scene.
		/// </summary>
		[DispId(1610809984)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void IR_Command_AV([In] short Master, [In][Out] ref Array IR_Command, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("")][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// Master is by value, followed by Ind, Srv and a Pwr defaulting to an empty string.
		/// </summary>
		[DispId(1610809995)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Reset_AV([In] short Master, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("")][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// CPU_Address is by value while Master, Node and Srv are in/out, and the result is a
		/// 32-bit int.
		/// </summary>
		[DispId(1610810011)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int VirtualCpu_Address([In] short CPU_Address, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Master, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Node, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv);

		/// <summary>
		/// Value is optional but passed by value, not by reference, and defaults to an empty
		/// string; Code is an optional in/out string.
		/// </summary>
		[DispId(1610810014)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.VariantBool)]
		bool StandbySvr([MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("")][Optional][In] string Value, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Code);

		/// <summary>
		/// Ind carries an explicit I2 and is by value; only Srv can come back changed.
		/// </summary>
		[DispId(1610810025)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Status([MarshalAs(UnmanagedType.I2)][In] short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv);

		/// <summary>
		/// Register is a 32-bit int by value, Bit a byte marshaled as I1 and Value a VARIANT_BOOL,
		/// all in/out after Register, with a 32-bit int result.
		/// </summary>
		[DispId(1610810041)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int WriteBit([In] int Register, [MarshalAs(UnmanagedType.I1)][In][Out] ref byte Bit, [MarshalAs(UnmanagedType.VariantBool)][In][Out] ref bool Value, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Code);

		/// <summary>
		/// Cmd is a 16-bit short here, not the int used in FillPacket, and SendWrite is a
		/// VARIANT_BOOL. Pwr has a non-empty default string that is sent whenever the argument is
		/// omitted.
		/// </summary>
		[DispId(1610810055)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SendFillPacked([In] short Master, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Node, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Cmd, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string subCmd, [MarshalAs(UnmanagedType.VariantBool)][In][Out] ref bool SendWrite, [MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("pippo")][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// Master is by value, Node, Ind and Srv are in/out, and Pwr defaults to an empty string.
		/// </summary>
		[DispId(1610810066)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SendEnabled([In] short Master, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Node, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("")][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// Attachment defaults to an empty string when omitted, while Pwr after it is optional with
		/// no explicit default; Subject and Msg are required in/out strings.
		/// </summary>
		[DispId(1610810084)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Service_Email([MarshalAs(UnmanagedType.BStr)][In] string Address, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Subject, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string Msg, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("")][Optional][In][Out] ref string Attachment, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// Read_BandPhonePass and Set_BandPhonePass take NBand by reference after a by-value
		/// Master, unlike Read_Band, which takes NBand by value.
		/// </summary>
		[DispId(1610810095)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Read_BandPhonePass([In] short Master, [MarshalAs(UnmanagedType.I2)][In][Out] ref short NBand, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("")][Optional][In][Out] ref string Pwr);

		/// <summary>
		/// Start and stop hours and minutes are four separate in/out strings, not numbers, and Pwr
		/// defaults to an empty string.
		/// </summary>
		[DispId(1610810096)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Set_BandPhonePass([In] short Master, [MarshalAs(UnmanagedType.I2)][In][Out] ref short NBand, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string StartHour, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string StartMinute, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string StopHour, [MarshalAs(UnmanagedType.BStr)][In][Out] ref string StopMinute, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Ind, [MarshalAs(UnmanagedType.I2)][In][Out] ref short Srv, [MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("")][Optional][In][Out] ref string Pwr);
	}
}
