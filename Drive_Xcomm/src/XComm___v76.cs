/*
 * Declares a COM interface that managed code uses to call an external COM server. Because the
 * interface is marked ComImport and every member is InternalCall, the runtime supplies each
 * member's body and routes each call into the server object that implements the interface GUID.
 * Inputs go out as by-value arguments. Results come back as the declared return value and through
 * the many ref [In, Out] parameters, whose variables the server may overwrite. Strings cross as
 * BSTRs, object returns as VARIANTs, and ref System.Array arguments as SAFEARRAYs. Many members
 * take a short index (Ind), a Srv value by reference and an optional BSTR Pwr, so callers must
 * match each member's exact integer widths.
 */
namespace Drive_Xcomm
{
	using System;
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;

	/// <summary>
	/// The Guid is the interface ID that the runtime asks the COM object for when a managed
	/// reference is cast to this type. No ComInterfaceType is given, so ComImport treats the
	/// interface as dual and binds calls through the vtable. The order of the members below must
	/// therefore match the server's interface exactly, and inserting, removing or reordering any of
	/// them shifts every later slot. FHidden only marks the interface as hidden in type library
	/// metadata.
	/// </summary>
	[Guid("7354B250-16FE-4393-8911-E8961412BD8E"), ComImport, TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface XComm___v76
	{
		/// <summary>
		/// The getter and the setter share one DispId but take two consecutive vtable slots, getter
		/// first. The bool crosses as a COM VARIANT_BOOL, so true and false map to that type's
		/// values rather than to a one-byte bool.
		/// </summary>
		[DispId(0x68030000)]
		bool DisabledServer { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] [param: In] set; }

		/// <summary>
		/// Svr is spelled differently from the Srv used by most other members, which matters only
		/// when calling with named arguments. Pwr and Delay are optional ref parameters. If either
		/// is omitted, C# passes a compiler-supplied default through a temporary, so anything the
		/// server writes back to it is discarded.
		/// </summary>
		[DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall)]
		void Enabled_Card([In] int NCard, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Optional, In, Out] ref short Delay);
		/// <summary>
		/// VAddress is an int passed by value, while Svr and Pwr are ref, so only those two caller
		/// variables can change after the call.
		/// </summary>
		[DispId(0x60030007), MethodImpl(MethodImplOptions.InternalCall)]
		void ReadCard([In] int VAddress, [In, Out] ref short Svr, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// PreserveSig is not set, so the bool shown is the COM retval. A failing HRESULT from the
		/// server surfaces as an exception, not as a false result.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030008)]
		bool ConnectSRV();
		/// <summary>
		/// This has the same shape as ConnectSRV and is bound to its own DispId and vtable slot.
		/// </summary>
		[DispId(0x60030009), MethodImpl(MethodImplOptions.InternalCall)]
		bool ConnectWS();
		/// <summary>
		/// The message, Srv and Pwr are ref BSTR and short values, so after the call the caller's
		/// Msg variable may hold whatever string the server returned in it. PhoneNumber is by value
		/// and cannot change.
		/// </summary>
		[DispId(0x6003000f), MethodImpl(MethodImplOptions.InternalCall)]
		void Send_SMS([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// The parameter layout is identical to Send_SMS, with only the first argument's name
		/// differing. The call reaches a different server method through its own slot.
		/// </summary>
		[DispId(0x60030010), MethodImpl(MethodImplOptions.InternalCall)]
		void Send_E_Mail([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// The layout matches Send_SMS and Send_E_Mail. Required ref strings mean C# needs
		/// variables here unless the COM-only ref omission creates temporaries.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030011)]
		void Send_Fax([In, MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// The return is marshaled from a VARIANT, so the object's runtime type depends on what the
		/// server stored. Callers must test or convert it before use. Voice is optional, and when
		/// it is omitted a default short is passed through a temporary.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030017)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object LocalVoice([In, MarshalAs(UnmanagedType.BStr)] string Msg, [Optional, In, Out] ref short Voice);
		/// <summary>
		/// The signature is identical to LocalVoice, so a call compiles against either one, and the
		/// DispId alone decides which server method runs.
		/// </summary>
		[DispId(0x60030018), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object VoiceOnTheNet([In, MarshalAs(UnmanagedType.BStr)] string Msg, [Optional, In, Out] ref short Voice);
		/// <summary>
		/// Port is an int passed by reference and Msg a ref BSTR, so both can come back changed.
		/// The VARIANT result arrives as object, like LocalVoice, and needs a type check.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001f)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object WriteSocket([In, MarshalAs(UnmanagedType.BStr)] string IP, [In, Out] ref int Port, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [Optional, In, Out] ref short Srv);
		/// <summary>
		/// A single BSTR goes in and a BSTR comes back as the retval, so the argument string itself
		/// is not altered.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030026)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SendPassword([In, MarshalAs(UnmanagedType.BStr)] string Pass);
		/// <summary>
		/// VAddress is a short here, while ReadCard, ReadLogCard and DeleteAllMemoryAux take an
		/// int. An int address must be narrowed before this call, and values above 32767 do not
		/// fit.
		/// </summary>
		[DispId(0x6003002d), MethodImpl(MethodImplOptions.InternalCall)]
		void ReadNumTransAux([In] short VAddress, [In, Out] ref short Srv);
		/// <summary>
		/// Srv is a ref int here rather than the ref short used elsewhere, so a short variable
		/// cannot be passed by reference and callers need an int variable.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002e)]
		void ReadLogCard([In] int VAddress, [In, Out] ref int Srv);
		/// <summary>
		/// Like ReadLogCard, this takes an int Srv, and Pwr is a required ref BSTR that the server
		/// may rewrite.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002f)]
		void DeleteAllMemoryAux([In] int VAddress, [In, Out] ref int Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// This takes no arguments and returns a short, marshaled as the COM retval like MaxPlc and
		/// MaxEny.
		/// </summary>
		[DispId(0x60030037), MethodImpl(MethodImplOptions.InternalCall)]
		short MaxSrv();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030038)]
		short MaxPlc();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030039)]
		int PlcType([In] short Ind, [In, Out] ref short Srv);
		[DispId(0x6003003a), MethodImpl(MethodImplOptions.InternalCall)]
		int DT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out] ref bool ShortDt, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003b)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string WK0([In] short Address, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
		/// <summary>
		/// The bool result is the COM retval, and Ind and Srv may be updated in place by the
		/// server.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003e)]
		bool PLC_IN([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
		/// <summary>
		/// The signature is identical to PLC_IN, so only the DispId and vtable slot tell the two
		/// apart.
		/// </summary>
		[DispId(0x6003003f), MethodImpl(MethodImplOptions.InternalCall)]
		bool PLC_OUT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
		/// <summary>
		/// Value and Code are optional. Supplying Value turns this into a call that carries data
		/// in, and both may be rewritten on return.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030042)]
		bool WR([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
		/// <summary>
		/// The layout is the same as WR except that the result is an int rather than a bool.
		/// </summary>
		[DispId(0x60030043), MethodImpl(MethodImplOptions.InternalCall)]
		int SV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
		/// <summary>
		/// This takes only the address, Ind and Srv, with no Value or Code, and returns an int.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030044)]
		int EV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
		[DispId(0x60030045), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string WK1([In] short Address, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
		/// <summary>
		/// This has the minimal address-plus-Ind-plus-Srv shape, returning a bool.
		/// </summary>
		[DispId(0x60030046), MethodImpl(MethodImplOptions.InternalCall)]
		bool MX([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
		/// <summary>
		/// This adds optional Value and Code to MX's shape, in the same pattern as WR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030047)]
		bool MY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
		/// <summary>
		/// The address is a short by value here, unlike the BSTR addresses of MX and MY.
		/// </summary>
		[DispId(0x60030048), MethodImpl(MethodImplOptions.InternalCall)]
		bool IH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
		/// <summary>
		/// This is the short-address counterpart of IH with the optional Value and Code added.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030049)]
		bool OH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004c)]
		bool WL([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
		/// <summary>
		/// The signature is identical to DT, including the optional ref ShortDt flag, and the two
		/// differ only in DispId.
		/// </summary>
		[DispId(0x6003004d), MethodImpl(MethodImplOptions.InternalCall)]
		int LDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out] ref bool ShortDt, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
		/// <summary>
		/// Ind is by value and Srv by reference, with optional Value and Code, and the result is a
		/// bool.
		/// </summary>
		[DispId(0x6003004e), MethodImpl(MethodImplOptions.InternalCall)]
		bool K0([In] short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
		/// <summary>
		/// This is K0 without Srv, the same relation that WK1 has to WK0.
		/// </summary>
		[DispId(0x6003004f), MethodImpl(MethodImplOptions.InternalCall)]
		bool K1([In] short Ind, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003005f)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string DataPoint([In, MarshalAs(UnmanagedType.BStr)] string Point, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006f)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string Send_Log([In, MarshalAs(UnmanagedType.BStr)] string Msg);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030077)]
		short MaxEny();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030080)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string EnergyData([In] short Ind, [In, Out] ref short Srv);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030081)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string AuxEnergy([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
		/// <summary>
		/// A short goes in and a short comes back. Srv is the only argument the server can alter.
		/// </summary>
		[DispId(0x60030082), MethodImpl(MethodImplOptions.InternalCall)]
		short CPU_Address([In] short Address, [In, Out] ref short Srv);
		/// <summary>
		/// This returns a short while passing four required ref BSTRs and two optional ones. All
		/// six string variables may hold new values after the call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003008a)]
		short Local_card([In, MarshalAs(UnmanagedType.BStr)] string Num_card, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Ora, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string XData1, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string XData2);
		/// <summary>
		/// The parameter layout matches Set_Band: a short, two ref BSTRs, Address, Svr and an
		/// optional Pwr. Only the DispId decides which of the two runs.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003008b)]
		void Set_Fasce([In] short Num_Fascia, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Fine, [In, Out] ref short Address, [In, Out] ref short Svr, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// Code is an int by value. Data is an optional ref BSTR, so omitting it discards whatever
		/// the server writes there.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030093)]
		void Busy([In] int Code, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data);
		/// <summary>
		/// Srv is optional here, unlike most members where it is required, so a call may pass only
		/// the file name.
		/// </summary>
		[DispId(0x60030094), MethodImpl(MethodImplOptions.InternalCall)]
		void FrameCapture([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [Optional, In, Out] ref short Srv);
		/// <summary>
		/// NameFile is a ref BSTR here, while FrameCapture takes it by value, so the caller's file
		/// name variable may be replaced.
		/// </summary>
		[DispId(0x60030095), MethodImpl(MethodImplOptions.InternalCall)]
		void VideoCapture([In] short TimeRecorder, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [Optional, In, Out] ref short Srv);
		/// <summary>
		/// Value is a short by value and Srv is optional, so the simplest call passes just the
		/// number.
		/// </summary>
		[DispId(0x60030096), MethodImpl(MethodImplOptions.InternalCall)]
		void SetUpperLimit([In] short Value, [Optional, In, Out] ref short Srv);
		/// <summary>
		/// This mirrors SetUpperLimit with the same short-plus-optional-Srv shape.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030097)]
		void SetLowerLimit([In] short Value, [Optional, In, Out] ref short Srv);
		/// <summary>
		/// Destination is an int by value, and NameFile is ref as in VideoCapture.
		/// </summary>
		[DispId(0x60030098), MethodImpl(MethodImplOptions.InternalCall)]
		void MyVideo([In] int Destination, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [Optional, In, Out] ref short Srv);
		/// <summary>
		/// A short goes in and an int comes back. Compare VirtualCpu_Address, which adds Master and
		/// Node by reference.
		/// </summary>
		[DispId(0x6003009e), MethodImpl(MethodImplOptions.InternalCall)]
		int VirtualAddress([In] short CPU_Address, [In, Out] ref short Srv);
		/// <summary>
		/// The result is a float, a 4-byte single-precision value, and Process is an int by value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300a3)]
		float TaskTime([In] int Process, [In, Out] ref short Srv);
		[DispId(0x600300a4), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SysCnf([In, MarshalAs(UnmanagedType.BStr)] string Command);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300b1)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string MSV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300b2)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string MEV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
		/// <summary>
		/// Pwr is required here, not optional, so every call must supply a string variable or a
		/// value that C# wraps in a temporary.
		/// </summary>
		[DispId(0x600300ba), MethodImpl(MethodImplOptions.InternalCall)]
		void ResetInput([In] short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// ValueLed is by value, but ValueBuzzer, Ind, Srv and Pwr are all ref, so four caller
		/// variables may change.
		/// </summary>
		[DispId(0x600300c2), MethodImpl(MethodImplOptions.InternalCall)]
		void SetLedPRX([In] short ValueLed, [In, Out] ref short ValueBuzzer, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// Num_Inp is by value, and Pwr is again required rather than optional.
		/// </summary>
		[DispId(0x600300ca), MethodImpl(MethodImplOptions.InternalCall)]
		void ResetOneInput([In] short Num_Inp, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// TimeOFF is a ref short that precedes Ind and Srv, so positional calls must keep that
		/// order.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d2)]
		void WriteDSPBuzzer([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// The signature is identical to WriteDSPBuzzer, and only the slot differs.
		/// </summary>
		[DispId(0x600300d3), MethodImpl(MethodImplOptions.InternalCall)]
		void WriteDSPBackLight([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// Nine required ref shorts follow the message. C# lets COM calls pass literal values for
		/// ref parameters by creating temporaries, but any value written back to those temporaries
		/// is lost.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d4)]
		void DSPWriteMsg([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out] ref short Num_Line, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// Only the first line is by value, and the second and third line strings are ref BSTRs
		/// that may be rewritten. Unlike DSPWriteMsg, there is no Num_Line parameter.
		/// </summary>
		[DispId(0x600300d5), MethodImpl(MethodImplOptions.InternalCall)]
		void DSPWrite3Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// This is DSPWrite3Msg with a fourth ref line added before LineMode, so every later
		/// positional argument shifts by one.
		/// </summary>
		[DispId(0x600300d6), MethodImpl(MethodImplOptions.InternalCall)]
		void DSPWrite4Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// Ind is by value and Pwr is optional, so a call needs only Ind and a Srv variable.
		/// </summary>
		[DispId(0x600300d7), MethodImpl(MethodImplOptions.InternalCall)]
		void ReadDisplay([In] short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// Button is a short by value, ahead of the usual Ind, Srv and Pwr.
		/// </summary>
		[DispId(0x600300df), MethodImpl(MethodImplOptions.InternalCall)]
		void ResetButtonDSP([In] short Button, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		[DispId(0x600300f0), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SysCnfAux([In, MarshalAs(UnmanagedType.BStr)] string Command, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300f1)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string SysCnfPlc([In, MarshalAs(UnmanagedType.BStr)] string Command, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);
		/// <summary>
		/// This passes one BSTR by value and returns nothing, so only an exception can report
		/// failure.
		/// </summary>
		[DispId(0x600300f2), MethodImpl(MethodImplOptions.InternalCall)]
		void ProcessName([In, MarshalAs(UnmanagedType.BStr)] string Name);
		/// <summary>
		/// WordOut is a ref BSTR, not a number, and it comes first, before Ind and Srv.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300fa)]
		void SetAllOutput([In, Out, MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// Code is an int by value. Value and Pwr are both optional ref BSTRs, in that order.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300fb)]
		void SubCode([In] int Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// Value is a short by value, followed by the usual Ind, Srv and optional Pwr.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300fc)]
		void ReadLogCassaforte([In] short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030112)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string WriteCard([In] int CodeImp, [In, Out] ref int CardNum, [In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In, Out] ref short Timeframes, [Optional, In, Out] ref int Data1, [Optional, In, Out] ref int Data2);
		/// <summary>
		/// The optional Pwr comes before the optional CodeB and LivB. Supplying CodeB without Pwr
		/// needs named arguments.
		/// </summary>
		[DispId(0x6003011b), MethodImpl(MethodImplOptions.InternalCall)]
		void WriteValidCode([In] int CodeA, [In, Out] ref short LivA, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Optional, In, Out] ref int CodeB, [Optional, In, Out] ref short LivB);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030126)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string MDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value2, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string value3, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value4, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value5, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value6, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value7, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value8);
		/// <summary>
		/// Value is an int by value, unlike the short used by the other Set/Write members.
		/// </summary>
		[DispId(0x6003012f), MethodImpl(MethodImplOptions.InternalCall)]
		void SetOutPrx([In] int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// The signature is identical to WR and MY.
		/// </summary>
		[DispId(0x6003013e), MethodImpl(MethodImplOptions.InternalCall)]
		bool WY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
		/// <summary>
		/// A BSTR goes in and a single byte comes back, so results are limited to 0 through 255.
		/// </summary>
		[DispId(0x60030147), MethodImpl(MethodImplOptions.InternalCall)]
		byte ByteDecode([In, MarshalAs(UnmanagedType.BStr)] string CodeByte);
		/// <summary>
		/// Value is a BSTR by value, followed by Ind, Srv and an optional Pwr.
		/// </summary>
		[DispId(0x60030150), MethodImpl(MethodImplOptions.InternalCall)]
		void CommandScene([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// This passes only Ind by value and Srv by reference, with no data return.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030151)]
		void ReadDimmer([In] short Ind, [In, Out] ref short Srv);
		/// <summary>
		/// Register is by value. Value is a ref short, so the caller's variable may be updated by
		/// the server.
		/// </summary>
		[DispId(0x60030152), MethodImpl(MethodImplOptions.InternalCall)]
		void WriteDimmer([In] short Register, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// This is parameterless with a void return, so any failure shows up only as an exception.
		/// </summary>
		[DispId(0x6003015b), MethodImpl(MethodImplOptions.InternalCall)]
		void StartServer();
		[DispId(0x6003015c), MethodImpl(MethodImplOptions.InternalCall)]
		void StartWorkstation();
		/// <summary>
		/// ISActive crosses as a ref VARIANT_BOOL that the server sets. The int result is returned
		/// separately.
		/// </summary>
		[DispId(0x6003015d), MethodImpl(MethodImplOptions.InternalCall)]
		int SerchApp([In, MarshalAs(UnmanagedType.BStr)] string myName, [In, Out] ref bool ISActive);
		/// <summary>
		/// lForm is marshaled as an IDispatch pointer by reference, so the object passed must
		/// support IDispatch, and the variable may be replaced on return.
		/// </summary>
		[DispId(0x60030177), MethodImpl(MethodImplOptions.InternalCall)]
		void LockMouse([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lForm);
		[DispId(0x60030178), MethodImpl(MethodImplOptions.InternalCall)]
		void UnlockMouse();
		/// <summary>
		/// Flag here is a short by value. The bool result and the optional Value ref come back from
		/// the server.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030189)]
		bool Ext_Process_Flag([In] short Flag, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);
		/// <summary>
		/// Value is a BSTR by value, followed by Ind, Srv and an optional Pwr.
		/// </summary>
		[DispId(0x60030192), MethodImpl(MethodImplOptions.InternalCall)]
		void WriteEnabledCnfDSP([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// The shape is identical to WriteEnabledCnfDSP, with the first argument named Code.
		/// </summary>
		[DispId(0x60030193), MethodImpl(MethodImplOptions.InternalCall)]
		void WriteDSPSetting([In, MarshalAs(UnmanagedType.BStr)] string Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// Id takes the place of the Ind used elsewhere and is likewise a ref short.
		/// </summary>
		[DispId(0x6003019c), MethodImpl(MethodImplOptions.InternalCall)]
		void MultimediaPlayer([In, MarshalAs(UnmanagedType.BStr)] string Cmd, [In, Out] ref short Id, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003019e)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string IntSyswin([In] short key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);
		[DispId(0x600301a8), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string CounterIn1([In] short Ind, [In, Out] ref short Srv);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301a9)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string CounterIn2([In] short Ind, [In, Out] ref short Srv);
		[DispId(0x600301aa), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string CounterIn3([In] short Ind, [In, Out] ref short Srv);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301ab)]
		void ReadCounter([In] short Ind, [In, Out] ref short Srv);
		[DispId(0x600301ac), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string ObjVersion();
		/// <summary>
		/// Value has a declared default that is passed when it is omitted, while Code has none and
		/// gets a compiler-supplied default. NumReg is a ref short that precedes Ind.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301bb)]
		int DTHP([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short NumReg, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
		/// <summary>
		/// The address is a short by value, and the result comes back typed as Flag.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301bc)]
		Flag HP_ReadIO([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
		[DispId(0x600301c6), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string XML([In, MarshalAs(UnmanagedType.BStr)] string Registry, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Root, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Section, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [Optional, DefaultParameterValue("*"), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);
		/// <summary>
		/// Buffer is an int by value, and the result is a float, as with TaskTime.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301d9)]
		float BufferCount([In] int Buffer, [In, Out] ref short Ind, [In, Out] ref short Srv);
		/// <summary>
		/// Pause defaults to 0x0a, so CallFilter() sends Pause = 10, while CallFilter(0) sends 0.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301db)]
		void CallFilter([In, Optional, DefaultParameterValue(0x0a)] int Pause);
		/// <summary>
		/// Index is by value, while Ind and Srv are by reference, and Pwr is optional.
		/// </summary>
		[DispId(0x600301e6), MethodImpl(MethodImplOptions.InternalCall)]
		void ReadDaikinMode([In] short Index, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// Value is a ref BSTR, so the server can place the read result in the caller's variable.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f1)]
		void HP_ReadConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv);
		/// <summary>
		/// This mirrors HP_ReadConfiguration, with a required Pwr added at the end.
		/// </summary>
		[DispId(0x600301f2), MethodImpl(MethodImplOptions.InternalCall)]
		void HP_WriteConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// DayWeek is by value. Master, Node, Ind and Srv are by reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301f3)]
		void HP_ReadChrono([In] short DayWeek, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv);
		/// <summary>
		/// This has fifteen parameters, and all of them are required. Master is by value, the rest
		/// are by reference, and positional order must match exactly.
		/// </summary>
		[DispId(0x600301f4), MethodImpl(MethodImplOptions.InternalCall)]
		void HP_WriteChrono([In] short Master, [In, Out] ref short Node, [In, Out] ref short Group, [In, Out] ref short Hour1, [In, Out] ref short Hour2, [In, Out] ref short Hour3, [In, Out] ref short Hour4, [In, Out] ref short Hour5, [In, Out] ref short Hour6, [In, Out] ref short Hour7, [In, Out] ref short Hour8, [In, Out] ref short DayWeek, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// IS_Slave crosses as a ref VARIANT_BOOL, and Pwr is required.
		/// </summary>
		[DispId(0x600301f5), MethodImpl(MethodImplOptions.InternalCall)]
		void ResetOneInputIO([In] short Num_Inp, [In, Out] ref short MasterIO, [In, Out] ref short SlaveIO, [In, Out] ref bool IS_Slave, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// Mode is a byte. Attended is an optional ref bool, and Pwr has a declared default, so a
		/// call may stop after Srv.
		/// </summary>
		[DispId(0x60030200), MethodImpl(MethodImplOptions.InternalCall)]
		void DMX_SetValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Value, [In, Out] ref short Delay1, [In, Out] ref short Delay2, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out] ref bool Attended, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// This takes Mode, Channel, Ind and Srv and has no Pwr.
		/// </summary>
		[DispId(0x60030201), MethodImpl(MethodImplOptions.InternalCall)]
		void DMX_ReadValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);
		/// <summary>
		/// The signature is identical to DMX_ReadValue.
		/// </summary>
		[DispId(0x60030202), MethodImpl(MethodImplOptions.InternalCall)]
		void DMX_ReadDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);
		/// <summary>
		/// Value is a ref byte here, limited to 0 through 255, unlike the short Value in
		/// DMX_SetValue.
		/// </summary>
		[DispId(0x60030203), MethodImpl(MethodImplOptions.InternalCall)]
		void DMX_WriteDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref byte Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// Ind is by value and Pwr has a declared default.
		/// </summary>
		[DispId(0x60030204), MethodImpl(MethodImplOptions.InternalCall)]
		void DMX_Reset([In] short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// Ind is a ref int here, not a short, and Data is a ref BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003020f)]
		void WriteValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// The signature is identical to WriteValue, so Data may carry the result back.
		/// </summary>
		[DispId(0x60030210), MethodImpl(MethodImplOptions.InternalCall)]
		void ReadValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// An int goes in by value and the result comes back typed as Flag.
		/// </summary>
		[DispId(0x60030211), MethodImpl(MethodImplOptions.InternalCall)]
		Flag WordDecode([In] int WordValue);
		/// <summary>
		/// Master defaults to 5 when omitted, and Pwr follows it as an optional ref.
		/// </summary>
		[DispId(0x6003021c), MethodImpl(MethodImplOptions.InternalCall)]
		void Enabled_Phone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [Optional, DefaultParameterValue((short)5), In, Out] ref short Master, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// MasterHP is a bool here but a short in CheckPhone, ReadPhone and DeleteAllPhone, so
		/// callers must use the matching type.
		/// </summary>
		[DispId(0x6003021d), MethodImpl(MethodImplOptions.InternalCall)]
		void DeleteGsmLog([In] int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Optional, In, Out] ref bool MasterHP);
		/// <summary>
		/// NumLog defaults to 65535, which needs an int because it exceeds the short maximum of
		/// 32767.
		/// </summary>
		[DispId(0x6003021e), MethodImpl(MethodImplOptions.InternalCall)]
		void ReadGsmLog([In] int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Optional, In, Out] ref bool MasterHP, [Optional, DefaultParameterValue(65535), In, Out] ref int NumLog);
		/// <summary>
		/// MasterHP is a ref short defaulting to 0, and Ind is a ref int.
		/// </summary>
		[DispId(0x6003021f), MethodImpl(MethodImplOptions.InternalCall)]
		void CheckPhone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue((short)0), In, Out] ref short MasterHP);
		/// <summary>
		/// Ind is an int by value, and MasterHP again defaults to 0.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030220)]
		void ReadPhone([In] int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue((short)0), In, Out] ref short MasterHP);
		/// <summary>
		/// The signature is identical to ReadPhone.
		/// </summary>
		[DispId(0x60030221), MethodImpl(MethodImplOptions.InternalCall)]
		void DeleteAllPhone([In] int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue((short)0), In, Out] ref short MasterHP);
		/// <summary>
		/// MyMonth is an optional ref byte, while MyYear is an optional ref BSTR rather than a
		/// number.
		/// </summary>
		[DispId(0x60030222), MethodImpl(MethodImplOptions.InternalCall)]
		void Log_Show([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [Optional, In, Out] ref byte MyMonth, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string MyYear, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string RootData);
		/// <summary>
		/// Compared with Send_SMS, this adds a ref Ind before Srv and has no optional parameters.
		/// </summary>
		[DispId(0x6003022a), MethodImpl(MethodImplOptions.InternalCall)]
		void Send_SMS_HP([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// An int goes in and an int comes back, with no other state involved.
		/// </summary>
		[DispId(0x60030235), MethodImpl(MethodImplOptions.InternalCall)]
		int WordToInteger([In] int Valore);
		/// <summary>
		/// This has the same int-to-int shape as WordToInteger.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030236)]
		int IntegertoWord([In] int Value);
		/// <summary>
		/// This is Enabled_Phone with a ref TimeFrame inserted after Activity, so every later
		/// positional argument moves by one.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030241)]
		void Enabled_PhonePass([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref short TimeFrame, [In, Out] ref int VAddress, [In, Out] ref short Svr, [Optional, DefaultParameterValue((short)5), In, Out] ref short Master, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// Ind is a ref int, and Pwr has a declared default.
		/// </summary>
		[DispId(0x6003024c), MethodImpl(MethodImplOptions.InternalCall)]
		void Read_Band([In] short NBand, [In, Out] ref int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// The layout matches Set_Fasce, with StartHour and StopHour as ref BSTRs.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003024d)]
		void Set_Band([In] short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out] ref short Address, [In, Out] ref short Svr, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// Master is by value, while Line, Ballast and Value are ref shorts.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030258)]
		void DALI_OnOff_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// This is the same as DALI_OnOff_Ballast but with Group in place of Ballast.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030259)]
		void DALI_OnOff_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// level and Fade are ref bytes, each limited to 0 through 255.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025a)]
		void DALI_Dimmer_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// This is the group counterpart of DALI_Dimmer_Ballast, with the same byte ranges.
		/// </summary>
		[DispId(0x6003025b), MethodImpl(MethodImplOptions.InternalCall)]
		void DALI_Dimmer_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// SceneL1 and SceneL2 cross as SAFEARRAYs by reference, so their element types must be
		/// ones COM can marshal, and the server may replace either array.
		/// </summary>
		[DispId(0x6003025c), MethodImpl(MethodImplOptions.InternalCall)]
		void DALI_Go_To_Scene([In] short Master, [In, Out] ref System.Array SceneL1, [In, Out] ref System.Array SceneL2, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// This passes only Ind by value and Srv by reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003025d)]
		void HP_ReadStatusDALI([In] short Ind, [In, Out] ref short Srv);
		[DispId(0x60030270), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string FillPacket([In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref bool PacWrite, [In, Out] ref int Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd);
		/// <summary>
		/// Value is a ref int, and Zone is a ref short.
		/// </summary>
		[DispId(0x6003027b), MethodImpl(MethodImplOptions.InternalCall)]
		void Set_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// This reads with Master by value and Zone, Ind and Srv by reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027c)]
		void Read_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Ind, [In, Out] ref short Srv);
		/// <summary>
		/// Command is a ref short and Value a ref int.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027d)]
		void Set_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// This is Set_Analog_AV without Value and Pwr.
		/// </summary>
		[DispId(0x6003027e), MethodImpl(MethodImplOptions.InternalCall)]
		void Read_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref short Ind, [In, Out] ref short Srv);
		/// <summary>
		/// Scenery is a ref short, and Pwr has a declared default.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003027f)]
		void Set_Scenery_AV([In] short Master, [In, Out] ref short Scenery, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// IR_Command crosses as a SAFEARRAY by reference, as the DALI scene arrays do.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030280)]
		void IR_Command_AV([In] short Master, [In, Out] ref System.Array IR_Command, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// Master is by value and Pwr is optional.
		/// </summary>
		[DispId(0x6003028b), MethodImpl(MethodImplOptions.InternalCall)]
		void Reset_AV([In] short Master, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// This is VirtualAddress plus ref Master and Node, which the server may update.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003029b)]
		int VirtualCpu_Address([In] short CPU_Address, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Srv);
		/// <summary>
		/// Value is an optional by-value BSTR with a declared default, so StandbySvr() can be
		/// called with no arguments.
		/// </summary>
		[DispId(0x6003029e), MethodImpl(MethodImplOptions.InternalCall)]
		bool StandbySvr([Optional, DefaultParameterValue(""), In, MarshalAs(UnmanagedType.BStr)] string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
		/// <summary>
		/// Ind is by value and Srv by reference, and nothing is returned.
		/// </summary>
		[DispId(0x600302a9), MethodImpl(MethodImplOptions.InternalCall)]
		void Status([In] short Ind, [In, Out] ref short Srv);
		/// <summary>
		/// Bit is a ref byte and Value a ref VARIANT_BOOL, and the int result is separate from
		/// both.
		/// </summary>
		[DispId(0x600302b9), MethodImpl(MethodImplOptions.InternalCall)]
		int WriteBit([In] int Register, [In, Out] ref byte Bit, [In, Out] ref bool Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
		/// <summary>
		/// Cmd is a ref short, unlike FillPacket's ref int, and SendWrite is a ref bool. Pwr has
		/// its own declared default literal.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302c7)]
		void SendFillPacked([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out] ref short Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In, Out] ref bool SendWrite, [Optional, DefaultParameterValue("pippo"), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// Master is by value and Node by reference, ahead of Ind, Srv and an optional Pwr.
		/// </summary>
		[DispId(0x600302d2), MethodImpl(MethodImplOptions.InternalCall)]
		void SendEnabled([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// Attachment and Pwr are optional. Attachment has a declared default, and Pwr comes after
		/// it.
		/// </summary>
		[DispId(0x600302e4), MethodImpl(MethodImplOptions.InternalCall)]
		void Service_Email([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Subject, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Attachment, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// NBand is a ref short here, while Read_Band takes it by value.
		/// </summary>
		[DispId(0x600302ef), MethodImpl(MethodImplOptions.InternalCall)]
		void Read_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
		/// <summary>
		/// Start and stop hours and minutes are four separate ref BSTRs, so the caller's string
		/// variables may be rewritten.
		/// </summary>
		[DispId(0x600302f0), MethodImpl(MethodImplOptions.InternalCall)]
		void Set_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
	}
}
