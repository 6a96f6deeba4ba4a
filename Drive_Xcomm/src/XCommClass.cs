#pragma warning disable CS0108, CS1591

namespace Drive_Xcomm
{
    using System;
    using System.Diagnostics;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport]
    [Guid("B8EDD10D-33CC-4D15-A50A-3EEA66C6A307")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComSourceInterfaces("Drive_Xcomm.__XComm\0\0")]
    [TypeLibType(TypeLibTypeFlags.FControl)]
    public partial class XCommClass : _XComm, XComm, __XComm_Event
    {
        /// <summary>
        /// Only NCard is passed by value. Activity, VAddress, Svr and Delay are 16- or 32-bit
        /// by-ref values that the control can overwrite, so variables passed for them may hold new
        /// values after the call. Pwr and Delay are optional, and Pwr is also marked Out, so the
        /// control can hand a BSTR back through it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030006)]
        public virtual extern void Enabled_Card([In] int NCard, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [In, MarshalAs(UnmanagedType.BStr)] [Optional, Out] ref string Pwr, [In, Out, Optional] ref short Delay);
        /// <summary>
        /// Explicit _XComm implementation, so it is not part of the class's public surface and has
        /// to be called as ((_XComm)obj).ReadCard(...). VAddress is a by-value 32-bit int, the same
        /// width as the VAddress that Enabled_Card can write back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030007)]
        extern void _XComm.ReadCard([In] int VAddress, [In, Out] ref short Svr, [In, MarshalAs(UnmanagedType.BStr)] [Optional, Out] ref string Pwr);
        /// <summary>
        /// Takes no arguments and returns the control's VARIANT_BOOL as a bool. Because these stubs
        /// translate HRESULTs, a failing call raises an exception instead of returning false.
        /// </summary>
        [DispId(0x60030008)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool ConnectSRV();
        /// <summary>
        /// Same empty-argument, bool-returning signature as ConnectSRV. Only the DispId tells the
        /// two apart for late-bound IDispatch callers, so swapping the attributes would route such
        /// calls to the other member.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030009)]
        public virtual extern bool ConnectWS();
        /// <summary>
        /// PhoneNumber is in-only, while Msg, Srv and Pwr are by-ref and all three are required.
        /// The control may replace Msg and Pwr with new BSTRs on return.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003000f)]
        public virtual extern void Send_SMS([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Parameter layout is identical to Send_SMS and Send_Fax: an in-only target string, then
        /// by-ref Msg, Srv and Pwr. Switching between the three only changes the first argument and
        /// the method name.
        /// </summary>
        [DispId(0x60030010)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Send_E_Mail([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Third member of the Send_SMS family. Srv is a 16-bit short, so a value above 32767
        /// cannot be passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030011)]
        public virtual extern void Send_Fax([In, MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// The result is marshaled as a VARIANT and surfaces as object, so its runtime type depends
        /// on what the control puts into it. Callers should test or convert it rather than cast
        /// blindly. Voice is optional and by-ref.
        /// </summary>
        [DispId(0x60030017)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object LocalVoice([In, MarshalAs(UnmanagedType.BStr)] string Msg, [Optional, In, Out] ref short Voice);
        /// <summary>
        /// Same signature as LocalVoice, including the VARIANT result, so both can be driven by the
        /// same calling code.
        /// </summary>
        [DispId(0x60030018)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object VoiceOnTheNet([In, MarshalAs(UnmanagedType.BStr)] string Msg, [Optional, In, Out] ref short Voice);
        /// <summary>
        /// IP goes in by value as a BSTR, while Port is a by-ref 32-bit int, so a port such as 8080
        /// fits without truncation. Msg is by-ref and may come back replaced. Srv is optional, and
        /// the VARIANT result arrives as object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003001f)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object WriteSocket([In, MarshalAs(UnmanagedType.BStr)] string IP, [In, Out] ref int Port, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [Optional, In, Out] ref short Srv);
        /// <summary>
        /// One in-only BSTR in and one BSTR out. Unlike most members here it takes no Srv argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030026)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string SendPassword([In, MarshalAs(UnmanagedType.BStr)] string Pass);
        /// <summary>
        /// VAddress is a 16-bit short here, unlike the 32-bit int VAddress of Enabled_Card and
        /// ReadCard. A value above 32767 obtained from Enabled_Card, such as 40000, cannot be
        /// passed without overflow.
        /// </summary>
        [DispId(0x6003002d)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ReadNumTransAux([In] short VAddress, [In, Out] ref short Srv);
        /// <summary>
        /// Explicit _XComm member. Its Srv is a by-ref 32-bit int rather than the 16-bit short Srv
        /// of most members, so a short variable cannot be passed to it by reference.
        /// </summary>
        [DispId(0x6003002e)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern void _XComm.ReadLogCard([In] int VAddress, [In, Out] ref int Srv);
        /// <summary>
        /// Also uses a 32-bit Srv. Pwr is required rather than optional, so every call must supply
        /// a string.
        /// </summary>
        [DispId(0x6003002f)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void DeleteAllMemoryAux([In] int VAddress, [In, Out] ref int Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Returns a 16-bit short and takes no arguments; MaxPlc and MaxEny share this shape.
        /// </summary>
        [DispId(0x60030037)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern short MaxSrv();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030038)]
        public virtual extern short MaxPlc();
        /// <summary>
        /// Ind is passed by value as a short and Srv by reference. The 32-bit int result comes
        /// straight from the control.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030039)]
        public virtual extern int PlcType([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Address is an in-only BSTR and Ind and Srv are required by-ref shorts. ShortDt, Value
        /// and Code are optional by-ref values that the control may overwrite. LDT has exactly this
        /// parameter list.
        /// </summary>
        [DispId(0x6003003a)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int DT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out] ref bool ShortDt, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Unlike DT, Address is a by-value 16-bit short rather than a string, and the result is a
        /// BSTR. WK1 has the same shape without Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003003b)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string WK0([In] short Address, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Returns the VARIANT_BOOL result as a bool. Address is an in-only BSTR, and Ind and Srv
        /// are required by-ref shorts. PLC_OUT, MX and EV take the same three arguments.
        /// </summary>
        [DispId(0x6003003e)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool PLC_IN([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Same arguments and bool result as PLC_IN; at the COM level only the DispId separates the
        /// two.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003003f)]
        public virtual extern bool PLC_OUT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Five-argument form shared with MY, WL and WY: Address in, Ind and Srv by-ref, then
        /// optional by-ref Value and Code. All four return bool.
        /// </summary>
        [DispId(0x60030042)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool WR([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Same arguments as WR, but the result is a 32-bit int instead of a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030043)]
        public virtual extern int SV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Returns a 32-bit int and takes only Address, Ind and Srv, with no Value or Code slots.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030044)]
        public virtual extern int EV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Takes no Srv and no Ind, only a by-value 16-bit Address plus optional Value and Code. K1
        /// likewise drops Srv compared with K0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030045)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string WK1([In] short Address, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Same three arguments as PLC_IN and EV, with a bool result.
        /// </summary>
        [DispId(0x60030046)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool MX([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [DispId(0x60030047)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool MY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Address is a by-value 16-bit short here, not a BSTR as in MX. OH mirrors this signature
        /// and adds optional Value and Code.
        /// </summary>
        [DispId(0x60030048)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool IH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [DispId(0x60030049)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool OH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        [DispId(0x6003004c)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool WL([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Parameter list identical to DT, including the optional by-ref bool ShortDt, which
        /// crosses the boundary as VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003004d)]
        public virtual extern int LDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out] ref bool ShortDt, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Ind is passed by value and Srv is the only required by-ref argument; Value and Code are
        /// optional.
        /// </summary>
        [DispId(0x6003004e)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool K0([In] short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        [DispId(0x6003004f)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool K1([In] short Ind, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Identifies its target by a single BSTR Point instead of Address, Ind and Srv, and
        /// returns a BSTR. Value and Code are optional by-ref strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x6003005f)]
        public virtual extern string DataPoint([In, MarshalAs(UnmanagedType.BStr)] string Point, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Takes one in-only BSTR and returns a BSTR, with no Srv argument.
        /// </summary>
        [DispId(0x6003006f)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string Send_Log([In, MarshalAs(UnmanagedType.BStr)] string Msg);
        /// <summary>
        /// Argument-free 16-bit result, the same shape as MaxSrv and MaxPlc.
        /// </summary>
        [DispId(0x60030077)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern short MaxEny();
        /// <summary>
        /// Ind goes by value and Srv by reference. The result is a BSTR, so callers receive text
        /// rather than a numeric type.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030080)]
        public virtual extern string EnergyData([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Value is the first argument and is in-only, while Ind becomes by-ref, the reverse of
        /// EnergyData's layout. Code is optional.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030081)]
        public virtual extern string AuxEnergy([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Both the Address argument and the result are 16-bit shorts, whereas VirtualAddress
        /// returns a 32-bit int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030082)]
        public virtual extern short CPU_Address([In] short Address, [In, Out] ref short Srv);
        /// <summary>
        /// Num_card is in-only. level, Data and Ora are required by-ref BSTRs and XData1 and XData2
        /// are optional ones, and the control can replace any of them. The result is a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003008a)]
        public virtual extern short Local_card([In, MarshalAs(UnmanagedType.BStr)] string Num_card, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Ora, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string XData1, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string XData2);
        /// <summary>
        /// Parameter layout matches Set_Band exactly: a by-value short index, two by-ref BSTRs,
        /// by-ref Address and Svr shorts, and an optional Pwr.
        /// </summary>
        [DispId(0x6003008b)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Set_Fasce([In] short Num_Fascia, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Fine, [In, Out] ref short Address, [In, Out] ref short Svr, [In, Out, MarshalAs(UnmanagedType.BStr)] [Optional] ref string Pwr);
        /// <summary>
        /// Code is a by-value 32-bit int, Srv is by-ref, and Data is an optional by-ref BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030093)]
        public virtual extern void Busy([In] int Code, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data);
        /// <summary>
        /// NameFile is in-only and Srv is optional, so the call can be made with a file name alone.
        /// </summary>
        [DispId(0x60030094)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void FrameCapture([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [Optional, In, Out] ref short Srv);
        /// <summary>
        /// TimeRecorder is a 16-bit short, so it cannot exceed 32767. NameFile is by-ref here,
        /// unlike in FrameCapture, so the caller's string may be replaced.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030095)]
        public virtual extern void VideoCapture([In] short TimeRecorder, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [Optional, In, Out] ref short Srv);
        /// <summary>
        /// Value is a by-value short and Srv is optional. SetLowerLimit has the identical
        /// signature, so only the method name tells the two calls apart.
        /// </summary>
        [DispId(0x60030096)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetUpperLimit([In] short Value, [Optional, In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030097)]
        public virtual extern void SetLowerLimit([In] short Value, [Optional, In, Out] ref short Srv);
        /// <summary>
        /// Destination is a by-value 32-bit int. NameFile is by-ref and Srv optional, as in
        /// VideoCapture.
        /// </summary>
        [DispId(0x60030098)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void MyVideo([In] int Destination, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [Optional, In, Out] ref short Srv);
        /// <summary>
        /// Takes a 16-bit CPU_Address and returns a 32-bit int, the same width as the VAddress
        /// parameters of Enabled_Card and ReadCard.
        /// </summary>
        [DispId(0x6003009e)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int VirtualAddress([In] short CPU_Address, [In, Out] ref short Srv);
        /// <summary>
        /// Returns a 32-bit float; Process is an int passed by value.
        /// </summary>
        [DispId(0x600300a3)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern float TaskTime([In] int Process, [In, Out] ref short Srv);
        /// <summary>
        /// A single in-only BSTR Command and a BSTR result. SysCnfAux and SysCnfPlc extend this
        /// with an optional by-ref Value.
        /// </summary>
        [DispId(0x600300a4)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string SysCnf([In, MarshalAs(UnmanagedType.BStr)] string Command);
        /// <summary>
        /// 16-bit Address by value, Ind and Srv by-ref, and a BSTR result. MEV adds optional Value
        /// and Code.
        /// </summary>
        [DispId(0x600300b1)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern string MSV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [DispId(0x600300b2)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string MEV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Pwr is required here rather than optional, so callers must always pass a string.
        /// </summary>
        [DispId(0x600300ba)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ResetInput([In] short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Only ValueLed is passed by value. ValueBuzzer, Ind and Srv are by-ref shorts, and Pwr is
        /// a required by-ref BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600300c2)]
        public virtual extern void SetLedPRX([In] short ValueLed, [In, Out] ref short ValueBuzzer, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Num_Inp by value, Ind and Srv by-ref, and a required Pwr. ResetOneInputIO extends this
        /// list with MasterIO, SlaveIO and IS_Slave.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600300ca)]
        public virtual extern void ResetOneInput([In] short Num_Inp, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Same argument layout as WriteDSPBackLight: an in-only BSTR Value, by-ref TimeOFF, Ind
        /// and Srv shorts, and an optional Pwr.
        /// </summary>
        [DispId(0x600300d2)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void WriteDSPBuzzer([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] [Optional] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600300d3)]
        public virtual extern void WriteDSPBackLight([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] [Optional] ref string Pwr);
        /// <summary>
        /// Ten arguments in fixed order: Msg in, then Num_Line, LineMode, BuzzMode, BuzzTime,
        /// LedMode, LedTime, Ind and Srv as by-ref shorts, then optional Pwr. These eight shorts
        /// share a type, so a positional call that swaps two of them still compiles.
        /// </summary>
        [DispId(0x600300d4)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void DSPWriteMsg([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out] ref short Num_Line, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] [Optional] ref string Pwr);
        /// <summary>
        /// Replaces Msg and Num_Line of DSPWriteMsg with three line strings: the first is in-only
        /// and the other two are by-ref. The trailing short arguments keep the same order.
        /// </summary>
        [DispId(0x600300d5)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void DSPWrite3Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] [Optional] ref string Pwr);
        /// <summary>
        /// Four-line form of DSPWrite3Msg, with MsgL4 added as a by-ref BSTR just before LineMode.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600300d6)]
        public virtual extern void DSPWrite4Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] [Optional] ref string Pwr);
        /// <summary>
        /// Ind by value, Srv by-ref, and an optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600300d7)]
        public virtual extern void ReadDisplay([In] short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] [Optional] ref string Pwr);
        /// <summary>
        /// Explicit _XComm member, so it is absent from the class's public API and has to be called
        /// through an _XComm cast.
        /// </summary>
        [DispId(0x600300df)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern void _XComm.ResetButtonDSP([In] short Button, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] [Optional] ref string Pwr);
        /// <summary>
        /// Value is optional and by-ref, so the call can run with Command alone.
        /// </summary>
        [DispId(0x600300f0)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern string SysCnfAux([In, MarshalAs(UnmanagedType.BStr)] string Command, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600300f1)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string SysCnfPlc([In, MarshalAs(UnmanagedType.BStr)] string Command, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// Takes one in-only BSTR and returns nothing, so apart from a possible exception the
        /// caller gets nothing back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600300f2)]
        public virtual extern void ProcessName([In, MarshalAs(UnmanagedType.BStr)] string Name);
        /// <summary>
        /// WordOut comes first but is a by-ref BSTR, so the control can rewrite it. Pwr is
        /// optional.
        /// </summary>
        [DispId(0x600300fa)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetAllOutput([In, Out, MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] [Optional] ref string Pwr);
        /// <summary>
        /// Code is a by-value 32-bit int; Value and Pwr are both optional by-ref BSTRs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600300fb)]
        public virtual extern void SubCode([In] int Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Explicit _XComm member, reachable only through an _XComm reference. Its Value is a
        /// by-value short.
        /// </summary>
        [DispId(0x600300fc)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern void _XComm.ReadLogCassaforte([In] short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] [Optional] ref string Pwr);
        /// <summary>
        /// Nine arguments: CodeImp by value, CardNum as a by-ref 32-bit int, level and Timeframes
        /// as by-ref shorts with three by-ref BSTRs between them, and optional 32-bit Data1 and
        /// Data2. The result is a BSTR.
        /// </summary>
        [DispId(0x60030112)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string WriteCard([In] int CodeImp, [In, Out] ref int CardNum, [In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In, Out] ref short Timeframes, [Optional, In, Out] ref int Data1, [Optional, In, Out] ref int Data2);
        /// <summary>
        /// CodeA is by value and LivA is required, while CodeB and LivB are optional by-ref values
        /// that can be left out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003011b)]
        public virtual extern void WriteValidCode([In] int CodeA, [In, Out] ref short LivA, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] [Optional] ref string Pwr, [Optional, In, Out] ref int CodeB, [Optional, In, Out] ref short LivB);
        /// <summary>
        /// value1 and value2 are required by-ref BSTRs, and Code and value3 through Value8 are
        /// optional. That gives up to eight value slots the control may fill, plus a BSTR result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60030126)]
        public virtual extern string MDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value2, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string value3, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value4, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value5, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value6, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value7, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value8);
        /// <summary>
        /// Value is a by-value 32-bit int, wider than the short values taken by most setters here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003012f)]
        public virtual extern void SetOutPrx([In] int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] [Optional] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003013e)]
        public virtual extern bool WY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Returns a single byte, so the result lies between 0 and 255, from an in-only BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030147)]
        public virtual extern byte ByteDecode([In, MarshalAs(UnmanagedType.BStr)] string CodeByte);
        /// <summary>
        /// Value is an in-only BSTR, Ind and Srv are by-ref, and Pwr is optional.
        /// </summary>
        [DispId(0x60030150)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void CommandScene([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] [Optional] ref string Pwr);
        /// <summary>
        /// Explicit _XComm member taking Ind by value and Srv by-ref. WriteDimmer is public and
        /// adds Register, Value and Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030151)]
        extern void _XComm.ReadDimmer([In] short Ind, [In, Out] ref short Srv);
        [DispId(0x60030152)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void WriteDimmer([In] short Register, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] [Optional] ref string Pwr);
        /// <summary>
        /// Takes and returns nothing, so it can report failure only through the exception raised
        /// for a failed HRESULT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003015b)]
        public virtual extern void StartServer();
        /// <summary>
        /// Same empty signature as StartServer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003015c)]
        public virtual extern void StartWorkstation();
        /// <summary>
        /// myName is in-only. ISActive is a by-ref bool passed as VARIANT_BOOL, so the control can
        /// set it, and an int result is returned alongside it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003015d)]
        public virtual extern int SerchApp([In, MarshalAs(UnmanagedType.BStr)] string myName, [In, Out] ref bool ISActive);
        /// <summary>
        /// lForm is marshaled by reference as an IDispatch pointer, so the argument must be an
        /// object the runtime can expose through IDispatch. UnlockMouse takes no arguments.
        /// </summary>
        [DispId(0x60030177)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void LockMouse([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lForm);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030178)]
        public virtual extern void UnlockMouse();
        /// <summary>
        /// Flag is a by-value short and Value is optional and by-ref; the result is a bool.
        /// </summary>
        [DispId(0x60030189)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool Ext_Process_Flag([In] short Flag, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] [Optional] ref string Value);
        /// <summary>
        /// Same layout as WriteDSPSetting: an in-only BSTR, by-ref Ind and Srv, and an optional
        /// Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030192)]
        public virtual extern void WriteEnabledCnfDSP([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] [Optional] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030193)]
        public virtual extern void WriteDSPSetting([In, MarshalAs(UnmanagedType.BStr)] string Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] [Optional] ref string Pwr);
        /// <summary>
        /// Cmd is in-only, Id and Srv are by-ref shorts, and Value is optional. The order follows
        /// the usual Ind-then-Srv pattern with Id in the Ind position.
        /// </summary>
        [DispId(0x6003019c)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void MultimediaPlayer([In, MarshalAs(UnmanagedType.BStr)] string Cmd, [In, Out] ref short Id, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] [Optional] ref string Value);
        /// <summary>
        /// key is a by-value short. name1, name2, nameValue and Value are all required by-ref
        /// BSTRs, and the result is a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003019e)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string IntSyswin([In] short key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// CounterIn1, CounterIn2 and CounterIn3 share one signature and differ only in DispId.
        /// Each returns a BSTR for the given Ind and Srv.
        /// </summary>
        [DispId(0x600301a8)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern string CounterIn1([In] short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600301a9)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string CounterIn2([In] short Ind, [In, Out] ref short Srv);
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600301aa)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern string CounterIn3([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Same Ind and Srv arguments as the CounterIn members, but it returns nothing.
        /// </summary>
        [DispId(0x600301ab)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ReadCounter([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Argument-free member with a BSTR result.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600301ac)]
        public virtual extern string ObjVersion();
        /// <summary>
        /// NumReg, Ind and Srv are by-ref shorts. Value defaults to an empty string when omitted,
        /// and Code is optional with no declared default. The result is a 32-bit int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600301bb)]
        public virtual extern int DTHP([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short NumReg, [In, Out] ref short Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);
        /// <summary>
        /// Returns a Flag. Address is a by-value short, and Ind and Srv are by-ref.
        /// </summary>
        [DispId(0x600301bc)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern Flag HP_ReadIO([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Registry is in-only, and Root, key, Section and nameValue are required by-ref BSTRs.
        /// Value defaults to "*" when left out, so omitting it passes that one-character string
        /// rather than null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600301c6)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string XML([In, MarshalAs(UnmanagedType.BStr)] string Registry, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Root, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Section, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [DefaultParameterValue("*"), In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Value);
        /// <summary>
        /// Returns a 32-bit float; Buffer is a by-value int.
        /// </summary>
        [DispId(0x600301d9)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern float BufferCount([In] int Buffer, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Pause is an ordinary C# optional parameter, so calling CallFilter() passes 10.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600301db)]
        public virtual extern void CallFilter([In] int Pause = 10);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600301e6)]
        public virtual extern void ReadDaikinMode([In] short Index, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] [Optional] ref string Pwr);
        /// <summary>
        /// Value is a required by-ref BSTR. HP_WriteConfiguration has the same first four arguments
        /// plus a required Pwr.
        /// </summary>
        [DispId(0x600301f1)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void HP_ReadConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600301f2)]
        public virtual extern void HP_WriteConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// DayWeek is by value and first here, but by-ref and near the end in HP_WriteChrono, so
        /// the two calls cannot share an argument order.
        /// </summary>
        [DispId(0x600301f3)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void HP_ReadChrono([In] short DayWeek, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Fifteen arguments: Master by value, then Node, Group, Hour1 to Hour8, DayWeek, Ind and
        /// Srv as thirteen consecutive by-ref shorts, and a required Pwr. Because those thirteen
        /// share a type, a misordered call still compiles.
        /// </summary>
        [DispId(0x600301f4)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void HP_WriteChrono([In] short Master, [In, Out] ref short Node, [In, Out] ref short Group, [In, Out] ref short Hour1, [In, Out] ref short Hour2, [In, Out] ref short Hour3, [In, Out] ref short Hour4, [In, Out] ref short Hour5, [In, Out] ref short Hour6, [In, Out] ref short Hour7, [In, Out] ref short Hour8, [In, Out] ref short DayWeek, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// IS_Slave is a by-ref bool that crosses as VARIANT_BOOL, and Pwr is required.
        /// </summary>
        [DispId(0x600301f5)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ResetOneInputIO([In] short Num_Inp, [In, Out] ref short MasterIO, [In, Out] ref short SlaveIO, [In, Out] ref bool IS_Slave, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Mode is a by-value byte (0 to 255), while Value is a by-ref short, unlike
        /// DMX_WriteDefaultValue, whose Value is a byte. Attended is an optional bool, and Pwr
        /// defaults to an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030200)]
        public virtual extern void DMX_SetValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Value, [In, Out] ref short Delay1, [In, Out] ref short Delay2, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out] ref bool Attended, [DefaultParameterValue(""), In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// DMX_ReadValue and DMX_ReadDefaultValue share one signature: a by-value byte Mode, then
        /// by-ref Channel, Ind and Srv.
        /// </summary>
        [DispId(0x60030201)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void DMX_ReadValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [DispId(0x60030202)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void DMX_ReadDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Value is a by-ref byte, so a short such as 300 used with DMX_SetValue must be narrowed
        /// before it can be passed here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030203)]
        public virtual extern void DMX_WriteDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref byte Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Takes only Ind and Srv plus an optional Pwr that defaults to an empty string.
        /// </summary>
        [DispId(0x60030204)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void DMX_Reset([In] short Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind is a 32-bit int here, not the short Ind used by most members. ReadValue has the same
        /// signature.
        /// </summary>
        [DispId(0x6003020f)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void WriteValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Data is by-ref, so the same variable carries the input and whatever the control writes
        /// back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030210)]
        public virtual extern void ReadValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Takes a 32-bit int by value and returns a Flag.
        /// </summary>
        [DispId(0x60030211)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern Flag WordDecode([In] int WordValue);
        /// <summary>
        /// Master defaults to 5 when omitted, and Pwr is optional. Enabled_PhonePass inserts a
        /// by-ref TimeFrame short after Activity, so positional arguments shift by one between the
        /// two methods.
        /// </summary>
        [DispId(0x6003021c)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Enabled_Phone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [DefaultParameterValue((short) 5), Optional, In, Out] ref short Master, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Pwr defaults to an empty string, and MasterHP is an optional bool here. CheckPhone and
        /// ReadPhone instead take MasterHP as an optional short that defaults to 0.
        /// </summary>
        [DispId(0x6003021d)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void DeleteGsmLog([In] int Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Optional, In, Out] ref bool MasterHP);
        /// <summary>
        /// Adds NumLog, a 32-bit int that defaults to 0xffff (65535) when omitted, after the same
        /// Ind, Srv, Pwr and MasterHP arguments as DeleteGsmLog.
        /// </summary>
        [DispId(0x6003021e)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ReadGsmLog([In] int Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Optional, In, Out] ref bool MasterHP, [DefaultParameterValue(0xffff), Optional, In, Out] ref int NumLog);
        /// <summary>
        /// Ind is a by-ref 32-bit int, and MasterHP defaults to 0.
        /// </summary>
        [DispId(0x6003021f)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void CheckPhone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref int Ind, [In, Out] ref short Srv, [DefaultParameterValue((short) 0), Optional, In, Out] ref short MasterHP);
        /// <summary>
        /// Explicit _XComm member, reachable only through an _XComm reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030220)]
        extern void _XComm.ReadPhone([In] int Ind, [In, Out] ref short Srv, [DefaultParameterValue((short) 0), In, Out, Optional] ref short MasterHP);
        /// <summary>
        /// Same arguments as ReadPhone, but public on the class.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030221)]
        public virtual extern void DeleteAllPhone([In] int Ind, [In, Out] ref short Srv, [DefaultParameterValue((short) 0), Optional, In, Out] ref short MasterHP);
        /// <summary>
        /// NameFile is required. MyMonth is an optional by-ref byte, MyYear is a string rather than
        /// a number, and RootData is optional.
        /// </summary>
        [DispId(0x60030222)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Log_Show([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [Optional, In, Out] ref byte MyMonth, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string MyYear, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string RootData);
        /// <summary>
        /// Like Send_SMS, but with a by-ref Ind short inserted before Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003022a)]
        public virtual extern void Send_SMS_HP([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Takes and returns a 32-bit int. IntegertoWord has the same signature, so calling the
        /// wrong one still compiles.
        /// </summary>
        [DispId(0x60030235)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int WordToInteger([In] int Valore);
        [DispId(0x60030236)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int IntegertoWord([In] int Value);
        /// <summary>
        /// Master defaults to 5, as in Enabled_Phone, and TimeFrame sits between Activity and
        /// VAddress.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030241)]
        public virtual extern void Enabled_PhonePass([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref short TimeFrame, [In, Out] ref int VAddress, [In, Out] ref short Svr, [DefaultParameterValue((short) 5), Optional, In, Out] ref short Master, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind is a by-ref 32-bit int here, while Set_Band takes no Ind at all.
        /// </summary>
        [DispId(0x6003024c)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Read_Band([In] short NBand, [In, Out] ref int Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003024d)]
        public virtual extern void Set_Band([In] short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out] ref short Address, [In, Out] ref short Svr, [In, Out, MarshalAs(UnmanagedType.BStr)] [Optional] ref string Pwr);
        /// <summary>
        /// Master by value, with Line, Ballast and Value as by-ref shorts. DALI_OnOff_Group is
        /// identical except that Group takes the place of Ballast.
        /// </summary>
        [DispId(0x60030258)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void DALI_OnOff_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x60030259)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void DALI_OnOff_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// level and Fade are by-ref bytes, so each accepts only 0 to 255, and a value such as 256
        /// must be clamped or narrowed before the call. DALI_Dimmer_Group has the same layout with
        /// Group in place of Ballast.
        /// </summary>
        [DispId(0x6003025a)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void DALI_Dimmer_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003025b)]
        public virtual extern void DALI_Dimmer_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// SceneL1 and SceneL2 are passed as by-ref System.Array values, so the control may replace
        /// either array.
        /// </summary>
        [DispId(0x6003025c)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void DALI_Go_To_Scene([In] short Master, [In, Out] ref Array SceneL1, [In, Out] ref Array SceneL2, [In, Out] ref short Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Ind by value and Srv by-ref, with nothing returned.
        /// </summary>
        [DispId(0x6003025d)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void HP_ReadStatusDALI([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Every parameter is by-ref, including Master, PacWrite and Cmd, and the result is a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60030270)]
        public virtual extern string FillPacket([In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref bool PacWrite, [In, Out] ref int Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd);
        /// <summary>
        /// Value is a by-ref 32-bit int. Read_Digital_AV takes the same Master and Zone but has no
        /// Value or Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003027b)]
        public virtual extern void Set_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x6003027c)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Read_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Adds a by-ref Command short before Value, compared with Set_Digital_AV. Read_Analog_AV
        /// keeps Command but drops Value and Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003027d)]
        public virtual extern void Set_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x6003027e)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Read_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Master by value, Scenery, Ind and Srv by-ref, and Pwr defaulting to an empty string.
        /// </summary>
        [DispId(0x6003027f)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Set_Scenery_AV([In] short Master, [In, Out] ref short Scenery, [In, Out] ref short Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// IR_Command is a by-ref System.Array, so the control may hand back a different array.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030280)]
        public virtual extern void IR_Command_AV([In] short Master, [In, Out] ref Array IR_Command, [In, Out] ref short Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [DispId(0x6003028b)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Reset_AV([In] short Master, [In, Out] ref short Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Returns a 32-bit int; Master, Node and Srv are by-ref shorts.
        /// </summary>
        [DispId(0x6003029b)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int VirtualCpu_Address([In] short CPU_Address, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Srv);
        /// <summary>
        /// Value is in-only and defaults to an empty string, one of the few optional parameters
        /// here that is not passed by reference. Code is optional and by-ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6003029e)]
        public virtual extern bool StandbySvr([DefaultParameterValue(""), Optional, In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out, MarshalAs(UnmanagedType.BStr)] [Optional] ref string Code);
        /// <summary>
        /// Ind by value and Srv by-ref, with no result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600302a9)]
        public virtual extern void Status([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Register is a 32-bit int, Bit is a by-ref byte, and Value is a by-ref bool sent as
        /// VARIANT_BOOL. The result is an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600302b9)]
        public virtual extern int WriteBit([In] int Register, [In, Out] ref byte Bit, [In, Out] ref bool Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] [Optional] ref string Code);
        /// <summary>
        /// Cmd is a by-ref short here, whereas FillPacket takes Cmd as a 32-bit int, so a value
        /// above 32767 cannot pass through both. Pwr carries a non-empty default when omitted.
        /// </summary>
        [DispId(0x600302c7)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SendFillPacked([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out] ref short Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In, Out] ref bool SendWrite, [DefaultParameterValue("pippo"), In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600302d2)]
        public virtual extern void SendEnabled([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Attachment defaults to an empty string and comes before Pwr, which is optional with no
        /// declared default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600302e4)]
        public virtual extern void Service_Email([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Subject, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [DefaultParameterValue(""), In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Attachment, [In, Out, MarshalAs(UnmanagedType.BStr)] [Optional] ref string Pwr);
        /// <summary>
        /// Master is by value and NBand by-ref, unlike Read_Band, where NBand is by value.
        /// </summary>
        [DispId(0x600302ef)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Read_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out] ref short Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        /// <summary>
        /// Start and stop times arrive as four separate by-ref BSTRs for hours and minutes, whereas
        /// Set_Band takes only StartHour and StopHour.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x600302f0)]
        public virtual extern void Set_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In, Out] ref short Ind, [In, Out] ref short Srv, [DefaultParameterValue(""), In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
    }
}
