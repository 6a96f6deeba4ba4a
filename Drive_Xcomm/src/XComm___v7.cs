/*
 * Declares a managed view of an existing COM interface, so .NET code can call an automation
 * component through the runtime's interop layer without any logic of its own. Every method and
 * accessor is marked InternalCall, and the runtime forwards each call to the COM object the caller
 * has cast to this type. Arguments are converted at the boundary: strings as BSTRs, bool as
 * VARIANT_BOOL, and ref parameters copied in and back out, so results arrive both as return values
 * and in the caller's variables. Member order and DispIds must match the component's type library
 * for each call to reach the intended entry.
 */
namespace Drive_Xcomm { 
    using System;
    using System.Diagnostics;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// ComImport and Guid mark this as a projection of an existing COM interface. The Guid is the
    /// interface ID requested when an object is cast to this type, so it must match the component
    /// exactly. No InterfaceType attribute is given, so the runtime treats the interface as dual
    /// and calls through vtable slots in declaration order; inserting, removing or reordering
    /// members shifts every later slot and routes calls to the wrong methods.
    /// </summary>
    [TypeLibType(((short)(16)))]
    [Guid("EC2D82B2-733F-4C30-AB78-10A033348ED5")]
    [ComImport()]
    public interface XComm___v7 {
        
        /// <summary>
        /// The getter and setter share one DispId, and late-bound callers choose between them by
        /// invoke kind. Early-bound calls use one slot per accessor, in the order the accessors are
        /// declared.
        /// </summary>
        [DispId(1745027072)]
        bool DisabledServer {
            // Nothing is cached on the managed side, so each read is a new call into the
            // component, and the COM boolean is converted to a managed bool.
            [DispId(1745027072)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            // The [param: In] targets the implicit value parameter, so the new value is only
            // passed in and nothing is copied back.
            [DispId(1745027072)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// NCard goes in by value. Activity, VAddress, Svr, Pwr and Delay are In/Out refs: the
        /// component sees their current values and may overwrite them, so callers pass variables,
        /// not constants, and read them again afterward. Pwr and Delay are marked Optional.
        /// </summary>
        [DispId(1610809350)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_Card([In()] int NCard, [In()] [Out()] ref short Activity, [In()] [Out()] ref int VAddress, [In()] [Out()] ref short Svr, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In()] [Out()] [Optional()] ref short Delay);
        
        /// <summary>
        /// VAddress is an int here, while ReadNumTransAux takes a short. Svr is copied back on
        /// return, so its value after the call is whatever the component left in it.
        /// </summary>
        [DispId(1610809351)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadCard([In()] int VAddress, [In()] [Out()] ref short Svr, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// There are no inputs, and the only result is the bool. No PreserveSig attribute appears
        /// anywhere in this interface, so a failing HRESULT from the component becomes a managed
        /// exception, not a false return.
        /// </summary>
        [DispId(1610809352)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ConnectSRV();

        /// <summary>
        /// The signature matches ConnectSRV, but this member has its own DispId and vtable slot.
        /// Swapping their declaration order would send each call to the other method.
        /// </summary>
        [DispId(1610809353)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ConnectWS();

        /// <summary>
        /// PhoneNumber goes in by value as a BSTR. Msg, Srv and Pwr are ref and all required, so
        /// the message text and codes the caller passed may come back changed.
        /// </summary>
        [DispId(1610809359)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Send_SMS([In()] [MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same layout as Send_SMS, with Address first. None of the refs is optional, so late-bound
        /// calls must supply all four arguments.
        /// </summary>
        [DispId(1610809360)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Send_E_Mail([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Third member with the Send_SMS layout. FaxNumber only goes in; the message and both
        /// codes travel both ways.
        /// </summary>
        [DispId(1610809361)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Send_Fax([In()] [MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// The return is marshaled as UnmanagedType.Struct, which means a VARIANT. The managed
        /// object may be a boxed number, a string, or null for an empty variant, so test its type
        /// before casting. Voice is optional.
        /// </summary>
        [DispId(1610809367)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object LocalVoice([In()] [MarshalAs(UnmanagedType.BStr)] string Msg, [In()] [Out()] [Optional()] ref short Voice);

        /// <summary>
        /// Same signature and VARIANT return as LocalVoice; only the name, DispId and slot differ.
        /// </summary>
        [DispId(1610809368)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object VoiceOnTheNet([In()] [MarshalAs(UnmanagedType.BStr)] string Msg, [In()] [Out()] [Optional()] ref short Voice);

        /// <summary>
        /// IP goes in only. Port is a ref int, so the caller's port variable may change. Srv is the
        /// only optional argument and comes last, so late-bound calls may drop it but must still
        /// pass Port and Msg.
        /// </summary>
        [DispId(1610809375)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object WriteSocket([In()] [MarshalAs(UnmanagedType.BStr)] string IP, [In()] [Out()] ref int Port, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] [Optional()] ref short Srv);

        /// <summary>
        /// The one BSTR argument goes in by value, so nothing is written back into it. The returned
        /// BSTR becomes a separate managed string.
        /// </summary>
        [DispId(1610809382)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SendPassword([In()] [MarshalAs(UnmanagedType.BStr)] string Pass);

        /// <summary>
        /// VAddress is a short here, range −32768 to 32767, whereas ReadLogCard and
        /// DeleteAllMemoryAux take an int. An unchecked cast of 40000 to short gives −25536.
        /// </summary>
        [DispId(1610809389)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadNumTransAux([In()] short VAddress, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Srv is a ref int here instead of the ref short used by most members, so the variable
        /// passed must be declared int.
        /// </summary>
        [DispId(1610809390)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadLogCard([In()] int VAddress, [In()] [Out()] ref int Srv);

        /// <summary>
        /// Pwr is required here, not optional, and Srv is an int. The method returns void, so
        /// results come back only through the refs, and a failing HRESULT raises an exception.
        /// </summary>
        [DispId(1610809391)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteAllMemoryAux([In()] int VAddress, [In()] [Out()] ref int Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// MaxSrv, MaxPlc and MaxEny take no arguments and return a short, so each result lies in
        /// −32768..32767.
        /// </summary>
        [DispId(1610809399)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short MaxSrv();

        [DispId(1610809400)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short MaxPlc();

        /// <summary>
        /// Ind only goes in; the outputs are the int result and the value written back into Srv.
        /// </summary>
        [DispId(1610809401)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int PlcType([In()] short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Address only goes in. Ind and Srv are required ref shorts; ShortDt, Value and Code are
        /// optional. ShortDt crosses as a VARIANT_BOOL and is converted back to a managed bool
        /// after the call.
        /// </summary>
        [DispId(1610809402)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int DT([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] ref bool ShortDt, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Address is a short here, unlike DT's string, and the result is a BSTR. Srv is required,
        /// while Value and Code are optional.
        /// </summary>
        [DispId(1610809403)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK0([In()] short Address, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// The bool result is converted from VARIANT_BOOL, with 0 mapping to false and any other
        /// value to true. Address is a string; Ind and Srv are required refs.
        /// </summary>
        [DispId(1610809406)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool PLC_IN([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Same signature as PLC_IN; only the name, DispId and slot tell them apart.
        /// </summary>
        [DispId(1610809407)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool PLC_OUT([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Same arguments as DT minus ShortDt, but the return is bool. When Value and Code are
        /// supplied, the caller's strings may be replaced on return.
        /// </summary>
        [DispId(1610809410)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool WR([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Same parameters as WR, but the return is an int.
        /// </summary>
        [DispId(1610809411)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int SV([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Only Address, Ind and Srv; besides the int result, the outputs are what is written back
        /// into Ind and Srv.
        /// </summary>
        [DispId(1610809412)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int EV([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Unlike WK0 there is no Srv, so the outputs are the returned BSTR and the optional Value
        /// and Code.
        /// </summary>
        [DispId(1610809413)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK1([In()] short Address, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Takes Address, Ind and Srv with a bool result; MY has the same start plus optional Value
        /// and Code.
        /// </summary>
        [DispId(1610809414)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool MX([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Value and Code are optional refs, so a call may pass neither, or only Value, but cannot
        /// give Code without a position for Value.
        /// </summary>
        [DispId(1610809415)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool MY([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Address is a short value here, not a string. IH and OH repeat the MX/MY split, with
        /// optional Value and Code only on the second.
        /// </summary>
        [DispId(1610809416)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool IH([In()] short Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Like IH, but adds optional Value and Code that the component may overwrite.
        /// </summary>
        [DispId(1610809417)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool OH([In()] short Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Same parameter list and bool result as WR, under its own DispId.
        /// </summary>
        [DispId(1610809420)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool WL([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Same full signature and int return as DT, including the optional ShortDt. Each has its
        /// own DispId, so the two cannot be swapped.
        /// </summary>
        [DispId(1610809421)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int LDT([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] ref bool ShortDt, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Ind is passed by value, so unlike DT the call cannot change it. Srv, Value and Code
        /// carry the outputs.
        /// </summary>
        [DispId(1610809422)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool K0([In()] short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Same as K0 without Srv; the bool result and the optional strings are the only outputs.
        /// </summary>
        [DispId(1610809423)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool K1([In()] short Ind, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Point goes in by value. The BSTR result and the optional Value and Code are the outputs.
        /// </summary>
        [DispId(1610809439)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DataPoint([In()] [MarshalAs(UnmanagedType.BStr)] string Point, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// One BSTR in, one BSTR back. The returned string is a new managed copy, separate from
        /// Msg.
        /// </summary>
        [DispId(1610809455)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string Send_Log([In()] [MarshalAs(UnmanagedType.BStr)] string Msg);

        [DispId(1610809463)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short MaxEny();

        /// <summary>
        /// Ind goes in by value, Srv comes back by ref, and the result is a BSTR.
        /// </summary>
        [DispId(1610809472)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EnergyData([In()] short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Value is an input-only BSTR here, while Ind and Srv are ref; Code is optional.
        /// </summary>
        [DispId(1610809473)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string AuxEnergy([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Takes and returns a short. VirtualAddress returns an int, and VirtualCpu_Address also
        /// writes back Master and Node, so the three differ in result width and in what they return
        /// through refs.
        /// </summary>
        [DispId(1610809474)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short CPU_Address([In()] short Address, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Num_card only goes in. level, Data and Ora are required ref BSTRs and XData1 and XData2
        /// optional refs, so up to five strings may be rewritten, apart from the short result.
        /// </summary>
        [DispId(1610809482)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short Local_card([In()] [MarshalAs(UnmanagedType.BStr)] string Num_card, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string level, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Data, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Ora, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string XData1, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string XData2);

        /// <summary>
        /// Num_Fascia is by value. Inizio, Fine, Address and Svr are required refs and Pwr is
        /// optional; Set_Band uses the same layout.
        /// </summary>
        [DispId(1610809483)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Fasce([In()] short Num_Fascia, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Fine, [In()] [Out()] ref short Address, [In()] [Out()] ref short Svr, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Code is an int by value; Srv is a required ref and Data an optional ref BSTR.
        /// </summary>
        [DispId(1610809491)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Busy([In()] int Code, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Data);

        /// <summary>
        /// NameFile only goes in, and Srv is optional, so the file name alone is a complete call.
        /// </summary>
        [DispId(1610809492)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FrameCapture([In()] [MarshalAs(UnmanagedType.BStr)] string NameFile, [In()] [Out()] [Optional()] ref short Srv);

        /// <summary>
        /// TimeRecorder is a short, so it cannot exceed 32767. NameFile is ref here, unlike
        /// FrameCapture, so the caller's name may come back changed.
        /// </summary>
        [DispId(1610809493)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void VideoCapture([In()] short TimeRecorder, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In()] [Out()] [Optional()] ref short Srv);

        /// <summary>
        /// Value only goes in and Srv is optional. SetLowerLimit has the identical signature, so
        /// only the name and DispId separate the two calls.
        /// </summary>
        [DispId(1610809494)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetUpperLimit([In()] short Value, [In()] [Out()] [Optional()] ref short Srv);

        [DispId(1610809495)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetLowerLimit([In()] short Value, [In()] [Out()] [Optional()] ref short Srv);

        /// <summary>
        /// Destination is an int by value; NameFile is a required ref BSTR and Srv optional.
        /// </summary>
        [DispId(1610809496)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void MyVideo([In()] int Destination, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In()] [Out()] [Optional()] ref short Srv);

        /// <summary>
        /// CPU_Address is a short in, and the result widens to an int; Srv comes back by ref.
        /// </summary>
        [DispId(1610809502)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int VirtualAddress([In()] short CPU_Address, [In()] [Out()] ref short Srv);

        /// <summary>
        /// The result is a float, a 32-bit single, so values needing more than about seven
        /// significant digits lose precision.
        /// </summary>
        [DispId(1610809507)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        float TaskTime([In()] int Process, [In()] [Out()] ref short Srv);

        /// <summary>
        /// A single BSTR Command in and a BSTR back. SysCnfAux and SysCnfPlc have the same shape
        /// plus an optional ref Value.
        /// </summary>
        [DispId(1610809508)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnf([In()] [MarshalAs(UnmanagedType.BStr)] string Command);

        /// <summary>
        /// Address is a short in, Ind and Srv are refs, and the result is a BSTR; MEV adds optional
        /// Value and Code.
        /// </summary>
        [DispId(1610809521)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MSV([In()] short Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);

        [DispId(1610809522)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MEV([In()] short Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Pwr is required here, so even late-bound callers must pass it.
        /// </summary>
        [DispId(1610809530)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetInput([In()] short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// ValueLed only goes in, while ValueBuzzer is ref, so only the buzzer variable may be
        /// changed by the call.
        /// </summary>
        [DispId(1610809538)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetLedPRX([In()] short ValueLed, [In()] [Out()] ref short ValueBuzzer, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Num_Inp is by value; Ind, Srv and the required Pwr are refs.
        /// </summary>
        [DispId(1610809546)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetOneInput([In()] short Num_Inp, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Value is an input BSTR and TimeOFF a ref short. WriteDSPBackLight has the same
        /// signature.
        /// </summary>
        [DispId(1610809554)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPBuzzer([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] ref short TimeOFF, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809555)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPBackLight([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] ref short TimeOFF, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ten arguments in fixed COM order. Num_Line through Srv are required ref shorts, each
        /// needing its own variable. C# named arguments are rearranged into this order before the
        /// call is marshaled.
        /// </summary>
        [DispId(1610809556)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DSPWriteMsg([In()] [MarshalAs(UnmanagedType.BStr)] string Msg, [In()] [Out()] ref short Num_Line, [In()] [Out()] ref short LineMode, [In()] [Out()] ref short BuzzMode, [In()] [Out()] ref short BuzzTime, [In()] [Out()] ref short LedMode, [In()] [Out()] ref short LedTime, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// MsgL1 goes in by value, but MsgL2 and MsgL3 are ref, so only the later lines can be
        /// written back. DSPWrite4Msg does the same for lines two to four.
        /// </summary>
        [DispId(1610809557)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DSPWrite3Msg([In()] [MarshalAs(UnmanagedType.BStr)] string MsgL1, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In()] [Out()] ref short LineMode, [In()] [Out()] ref short BuzzMode, [In()] [Out()] ref short BuzzTime, [In()] [Out()] ref short LedMode, [In()] [Out()] ref short LedTime, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same pattern as DSPWrite3Msg with a fourth line, for twelve parameters in all, Pwr the
        /// only optional one.
        /// </summary>
        [DispId(1610809558)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DSPWrite4Msg([In()] [MarshalAs(UnmanagedType.BStr)] string MsgL1, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In()] [Out()] ref short LineMode, [In()] [Out()] ref short BuzzMode, [In()] [Out()] ref short BuzzTime, [In()] [Out()] ref short LedMode, [In()] [Out()] ref short LedTime, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind is by value, Srv a required ref and Pwr optional.
        /// </summary>
        [DispId(1610809559)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDisplay([In()] short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Button is by value; Ind and Srv are required refs and Pwr optional.
        /// </summary>
        [DispId(1610809567)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetButtonDSP([In()] short Button, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809584)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfAux([In()] [MarshalAs(UnmanagedType.BStr)] string Command, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Same shape as SysCnfAux under its own DispId and slot.
        /// </summary>
        [DispId(1610809585)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfPlc([In()] [MarshalAs(UnmanagedType.BStr)] string Command, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Returns nothing and takes its BSTR by value, so no result reaches the caller; a failing
        /// HRESULT still raises an exception.
        /// </summary>
        [DispId(1610809586)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ProcessName([In()] [MarshalAs(UnmanagedType.BStr)] string Name);

        /// <summary>
        /// WordOut comes first and is ref, so the string itself may be rewritten; Pwr is optional.
        /// </summary>
        [DispId(1610809594)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetAllOutput([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Code is an int by value. Value and Pwr are both optional, and Value comes first, so Pwr
        /// cannot be passed positionally without a Value position.
        /// </summary>
        [DispId(1610809595)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SubCode([In()] int Code, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Value is a short by value here, not a string; Ind and Srv are refs.
        /// </summary>
        [DispId(1610809596)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadLogCassaforte([In()] short Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Besides the BSTR result there are eight ref outputs: CardNum, level, FlagControl,
        /// DateScad, HourScad, Timeframes, and the optional Data1 and Data2. CardNum and the Data
        /// values are int, while level and Timeframes are short.
        /// </summary>
        [DispId(1610809618)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WriteCard([In()] int CodeImp, [In()] [Out()] ref int CardNum, [In()] [Out()] ref short level, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In()] [Out()] ref short Timeframes, [In()] [Out()] [Optional()] ref int Data1, [In()] [Out()] [Optional()] ref int Data2);

        /// <summary>
        /// CodeA is by value but the optional CodeB is ref. The optional tail runs Pwr, CodeB,
        /// LivB, so a positional call that supplies CodeB must also supply Pwr.
        /// </summary>
        [DispId(1610809627)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteValidCode([In()] int CodeA, [In()] [Out()] ref short LivA, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In()] [Out()] [Optional()] ref int CodeB, [In()] [Out()] [Optional()] ref short LivB);

        /// <summary>
        /// Twelve parameters: Address in, value1 and value2 required refs, Ind and Srv, then
        /// optional Code and value3 through Value8. Optional arguments drop only from the end, so
        /// passing Value8 positionally means passing everything before it.
        /// </summary>
        [DispId(1610809638)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MDT([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string value1, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string value2, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string value3, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value4, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value5, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value6, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value7, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value8);

        /// <summary>
        /// Value is an int by value; Pwr is optional.
        /// </summary>
        [DispId(1610809647)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetOutPrx([In()] int Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same layout and bool result as WR and WL, under its own DispId.
        /// </summary>
        [DispId(1610809662)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool WY([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Returns a byte, so the result is 0..255; a wider value would need conversion on the
        /// component's side.
        /// </summary>
        [DispId(1610809671)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        byte ByteDecode([In()] [MarshalAs(UnmanagedType.BStr)] string CodeByte);

        /// <summary>
        /// Value is an input BSTR; Ind and Srv are refs and Pwr optional.
        /// </summary>
        [DispId(1610809680)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CommandScene([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809681)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDimmer([In()] short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Register is by value; Value, Ind and Srv are ref shorts, so the caller's Value may
        /// change.
        /// </summary>
        [DispId(1610809682)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDimmer([In()] short Register, [In()] [Out()] ref short Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// No arguments and no result. The interface enforces no call order between StartServer,
        /// StartWorkstation and the Connect members.
        /// </summary>
        [DispId(1610809691)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void StartServer();

        [DispId(1610809692)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void StartWorkstation();

        /// <summary>
        /// myName only goes in. ISActive is a ref bool, so the caller's flag is overwritten with
        /// the value the component leaves; the int result is separate.
        /// </summary>
        [DispId(1610809693)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int SerchApp([In()] [MarshalAs(UnmanagedType.BStr)] string myName, [In()] [Out()] ref bool ISActive);

        /// <summary>
        /// lForm is marshaled as IDispatch, so the runtime hands the component an IDispatch pointer
        /// for the object. Being ref, the caller's reference may be replaced on return.
        /// </summary>
        [DispId(1610809719)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void LockMouse([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object lForm);

        /// <summary>
        /// Takes no arguments, so nothing from LockMouse is passed back; the interface keeps no
        /// link between the two calls.
        /// </summary>
        [DispId(1610809720)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void UnlockMouse();

        /// <summary>
        /// Flag is a short by value here; the bool result, Srv and the optional Value are the
        /// outputs.
        /// </summary>
        [DispId(1610809737)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool Ext_Process_Flag([In()] short Flag, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);

        [DispId(1610809746)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteEnabledCnfDSP([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Code is an input BSTR here, not an output; Pwr is optional.
        /// </summary>
        [DispId(1610809747)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPSetting([In()] [MarshalAs(UnmanagedType.BStr)] string Code, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Cmd only goes in; Id and Srv are required ref shorts and Value an optional ref BSTR.
        /// </summary>
        [DispId(1610809756)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void MultimediaPlayer([In()] [MarshalAs(UnmanagedType.BStr)] string Cmd, [In()] [Out()] ref short Id, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// key is a short in. name1, name2, nameValue and Value are all required ref BSTRs, and the
        /// result is a further BSTR.
        /// </summary>
        [DispId(1610809758)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IntSyswin([In()] short key, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string name1, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string name2, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// CounterIn1, CounterIn2 and CounterIn3 share one signature. ReadCounter takes the same
        /// inputs but returns nothing.
        /// </summary>
        [DispId(1610809768)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn1([In()] short Ind, [In()] [Out()] ref short Srv);

        [DispId(1610809769)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn2([In()] short Ind, [In()] [Out()] ref short Srv);

        [DispId(1610809770)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn3([In()] short Ind, [In()] [Out()] ref short Srv);

        [DispId(1610809771)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadCounter([In()] short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// No arguments; the BSTR result is converted to a managed string.
        /// </summary>
        [DispId(1610809772)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ObjVersion();

        /// <summary>
        /// Value is Optional with a declared default of an empty string, while Code declares none.
        /// NumReg is a required ref short between Address and Ind.
        /// </summary>
        [DispId(1610809787)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int DTHP([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short NumReg, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Address is a short in and Ind and Srv are refs; the result is returned as a Flag value.
        /// </summary>
        [DispId(1610809788)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        Flag HP_ReadIO([In()] short Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Registry only goes in. Root, key, Section and nameValue are required refs. Value is
        /// optional with a declared default of an asterisk, unlike the empty-string defaults
        /// elsewhere.
        /// </summary>
        [DispId(1610809798)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string XML([In()] [MarshalAs(UnmanagedType.BStr)] string Registry, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Root, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string key, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Section, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In()] [Out()] [Optional()] [DefaultParameterValue("*")] [MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Buffer is an int in; the result is a 32-bit float.
        /// </summary>
        [DispId(1610809817)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        float BufferCount([In()] int Buffer, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Uses a C# default parameter, so CallFilter() sends Pause as 10 and CallFilter(0) sends
        /// 0; the integer crosses unchanged.
        /// </summary>
        [DispId(1610809819)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CallFilter([In()] int Pause = 10);

        /// <summary>
        /// Index is an input-only short; Ind and Srv are required refs and Pwr optional.
        /// </summary>
        [DispId(1610809830)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadDaikinMode([In()] short Index, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Command is an int by value. Value is a required ref, so the caller passes a string
        /// variable that may be replaced. There is no Pwr here, but HP_WriteConfiguration requires
        /// one.
        /// </summary>
        [DispId(1610809841)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadConfiguration([In()] int Command, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);

        [DispId(1610809842)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_WriteConfiguration([In()] int Command, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// DayWeek is by value; Master, Node, Ind and Srv are refs.
        /// </summary>
        [DispId(1610809843)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadChrono([In()] short DayWeek, [In()] [Out()] ref short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Fifteen parameters in fixed order: Master by value, then Node, Group, Hour1 through
        /// Hour8, DayWeek, Ind, Srv and a required Pwr. Everything after Master is ref and needs
        /// its own variable.
        /// </summary>
        [DispId(1610809844)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_WriteChrono([In()] short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref short Group, [In()] [Out()] ref short Hour1, [In()] [Out()] ref short Hour2, [In()] [Out()] ref short Hour3, [In()] [Out()] ref short Hour4, [In()] [Out()] ref short Hour5, [In()] [Out()] ref short Hour6, [In()] [Out()] ref short Hour7, [In()] [Out()] ref short Hour8, [In()] [Out()] ref short DayWeek, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// IS_Slave is a required ref bool. MasterIO and SlaveIO are ref shorts before it, and Pwr
        /// is required.
        /// </summary>
        [DispId(1610809845)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetOneInputIO([In()] short Num_Inp, [In()] [Out()] ref short MasterIO, [In()] [Out()] ref short SlaveIO, [In()] [Out()] ref bool IS_Slave, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Mode is a byte, 0..255. Channel, Value, Delay1 and Delay2 are ref shorts, Attended is an
        /// optional ref bool, and Pwr is optional with an empty-string default.
        /// </summary>
        [DispId(1610809856)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_SetValue([In()] byte Mode, [In()] [Out()] ref short Channel, [In()] [Out()] ref short Value, [In()] [Out()] ref short Delay1, [In()] [Out()] ref short Delay2, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] ref bool Attended, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// DMX_ReadValue and DMX_ReadDefaultValue share this signature and differ only by name,
        /// DispId and slot.
        /// </summary>
        [DispId(1610809857)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_ReadValue([In()] byte Mode, [In()] [Out()] ref short Channel, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);

        [DispId(1610809858)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_ReadDefaultValue([In()] byte Mode, [In()] [Out()] ref short Channel, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Value is a ref byte here, while DMX_SetValue takes a short, so this one is limited to
        /// 0..255. An unchecked cast of 300 to byte gives 44.
        /// </summary>
        [DispId(1610809859)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_WriteDefaultValue([In()] byte Mode, [In()] [Out()] ref short Channel, [In()] [Out()] ref byte Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind is by value; Pwr is optional with an empty-string default.
        /// </summary>
        [DispId(1610809860)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_Reset([In()] short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind is a ref int here, not a short. XC_Code is by value and Data a required ref BSTR.
        /// ReadValue has the identical signature, so Data is ref in both.
        /// </summary>
        [DispId(1610809871)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteValue([In()] int XC_Code, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Data, [In()] [Out()] ref int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809872)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadValue([In()] int XC_Code, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Data, [In()] [Out()] ref int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes one int by value and returns a Flag; WordToInteger and IntegertoWord also take a
        /// single int.
        /// </summary>
        [DispId(1610809873)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        Flag WordDecode([In()] int WordValue);

        /// <summary>
        /// Master is optional with a declared default of 5 as a short, and Pwr follows it. A
        /// positional call that supplies Pwr must also pass Master, which replaces the default.
        /// </summary>
        [DispId(1610809884)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_Phone([In()] [MarshalAs(UnmanagedType.BStr)] string NPhone, [In()] [Out()] ref short Activity, [In()] [Out()] ref int VAddress, [In()] [Out()] ref short Svr, [In()] [Out()] [Optional()] [DefaultParameterValue((short)5)] ref short Master, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// MasterHP is a bool here but a short in CheckPhone, ReadPhone and DeleteAllPhone, so the
        /// same name needs different variable types.
        /// </summary>
        [DispId(1610809885)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteGsmLog([In()] int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In()] [Out()] [Optional()] ref bool MasterHP);

        /// <summary>
        /// NumLog declares a default of 65535. That fits the int parameter but is above a short's
        /// maximum of 32767.
        /// </summary>
        [DispId(1610809886)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadGsmLog([In()] int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In()] [Out()] [Optional()] ref bool MasterHP, [In()] [Out()] [Optional()] [DefaultParameterValue(65535)] ref int NumLog);

        /// <summary>
        /// NPhone only goes in. Ind is a ref int, and MasterHP an optional short defaulting to 0.
        /// </summary>
        [DispId(1610809887)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CheckPhone([In()] [MarshalAs(UnmanagedType.BStr)] string NPhone, [In()] [Out()] ref int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue((short)0)] ref short MasterHP);

        /// <summary>
        /// ReadPhone and DeleteAllPhone share this signature, with Ind as an int by value.
        /// </summary>
        [DispId(1610809888)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadPhone([In()] int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue((short)0)] ref short MasterHP);

        [DispId(1610809889)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteAllPhone([In()] int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue((short)0)] ref short MasterHP);

        /// <summary>
        /// All three trailing parameters are optional, so NameFile alone is a complete call.
        /// MyMonth is a ref byte while MyYear is a ref BSTR.
        /// </summary>
        [DispId(1610809890)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Log_Show([In()] [MarshalAs(UnmanagedType.BStr)] string NameFile, [In()] [Out()] [Optional()] ref byte MyMonth, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string MyYear, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string RootData);

        /// <summary>
        /// Adds a required ref Ind to the Send_SMS layout; Pwr stays required.
        /// </summary>
        [DispId(1610809898)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Send_SMS_HP([In()] [MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Int in and int out; any conversion is done by the component, and IntegertoWord has the
        /// same shape.
        /// </summary>
        [DispId(1610809909)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int WordToInteger([In()] int Valore);

        [DispId(1610809910)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int IntegertoWord([In()] int Value);

        /// <summary>
        /// Enabled_Phone's layout plus a required ref short TimeFrame between Activity and
        /// VAddress. This moves every later argument one position, so a positional argument list
        /// built for Enabled_Phone does not fit.
        /// </summary>
        [DispId(1610809921)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_PhonePass([In()] [MarshalAs(UnmanagedType.BStr)] string NPhone, [In()] [Out()] ref short Activity, [In()] [Out()] ref short TimeFrame, [In()] [Out()] ref int VAddress, [In()] [Out()] ref short Svr, [In()] [Out()] [Optional()] [DefaultParameterValue((short)5)] ref short Master, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// NBand is by value and Ind a ref int; Pwr is optional with an empty default.
        /// </summary>
        [DispId(1610809932)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Band([In()] short NBand, [In()] [Out()] ref int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same layout as Set_Fasce, with StartHour and StopHour as required ref BSTRs.
        /// </summary>
        [DispId(1610809933)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Band([In()] short NBand, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In()] [Out()] ref short Address, [In()] [Out()] ref short Svr, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Master is by value; Line, Ballast, Value, Ind and Srv are ref shorts. DALI_OnOff_Group
        /// is identical with Group in place of Ballast.
        /// </summary>
        [DispId(1610809944)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_OnOff_Ballast([In()] short Master, [In()] [Out()] ref short Line, [In()] [Out()] ref short Ballast, [In()] [Out()] ref short Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809945)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_OnOff_Group([In()] short Master, [In()] [Out()] ref short Line, [In()] [Out()] ref short Group, [In()] [Out()] ref short Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// level and Fade are ref bytes, so each must fit 0..255; an unchecked cast of 256 to byte
        /// gives 0. DALI_Dimmer_Group has the same shape with Group.
        /// </summary>
        [DispId(1610809946)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Ballast([In()] short Master, [In()] [Out()] ref short Line, [In()] [Out()] ref short Ballast, [In()] [Out()] ref byte level, [In()] [Out()] ref byte Fade, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809947)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Group([In()] short Master, [In()] [Out()] ref short Line, [In()] [Out()] ref short Group, [In()] [Out()] ref byte level, [In()] [Out()] ref byte Fade, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// SceneL1 and SceneL2 are ref System.Array, so the compiler checks neither element type
        /// nor rank. The call may leave the caller's variables pointing at different arrays.
        /// </summary>
        [DispId(1610809948)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Go_To_Scene([In()] short Master, [In()] [Out()] ref Array SceneL1, [In()] [Out()] ref Array SceneL2, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind is by value and Srv comes back by ref.
        /// </summary>
        [DispId(1610809949)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadStatusDALI([In()] short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Every parameter is ref, including Master and Node, whereas SendFillPacked takes Master
        /// by value. PacWrite is a ref bool, and Cmd is an int here but a short in SendFillPacked.
        /// </summary>
        [DispId(1610809968)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FillPacket([In()] [Out()] ref short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref bool PacWrite, [In()] [Out()] ref int Cmd, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string subCmd);

        /// <summary>
        /// Value is a ref int; Zone, Ind and Srv are ref shorts and Pwr optional.
        /// </summary>
        [DispId(1610809979)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Digital_AV([In()] short Master, [In()] [Out()] ref short Zone, [In()] [Out()] ref int Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809980)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Digital_AV([In()] short Master, [In()] [Out()] ref short Zone, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Command is a ref short ahead of an int Value. Read_Analog_AV has the same start without
        /// Value or Pwr.
        /// </summary>
        [DispId(1610809981)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Analog_AV([In()] short Master, [In()] [Out()] ref short Zone, [In()] [Out()] ref short Command, [In()] [Out()] ref int Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809982)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Analog_AV([In()] short Master, [In()] [Out()] ref short Zone, [In()] [Out()] ref short Command, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Scenery is a ref short; Pwr is optional with an empty default.
        /// </summary>
        [DispId(1610809983)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Scenery_AV([In()] short Master, [In()] [Out()] ref short Scenery, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// IR_Command is a ref System.Array, so its contents are not type-checked on the managed
        /// side.
        /// </summary>
        [DispId(1610809984)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void IR_Command_AV([In()] short Master, [In()] [Out()] ref Array IR_Command, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809995)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Reset_AV([In()] short Master, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// CPU_Address is a short in. Master, Node and Srv are refs, and the result widens to an
        /// int.
        /// </summary>
        [DispId(1610810011)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int VirtualCpu_Address([In()] short CPU_Address, [In()] [Out()] ref short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Value is optional yet passed by value, with an empty-string default. Code is an optional
        /// ref with no declared default.
        /// </summary>
        [DispId(1610810014)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool StandbySvr([In()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        [DispId(1610810025)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Status([In()] short Ind, [In()] [Out()] ref short Srv);

        /// <summary>
        /// Register is an int by value. Bit is a ref byte and Value a ref bool, so after the call
        /// both hold whatever the component wrote back.
        /// </summary>
        [DispId(1610810041)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int WriteBit([In()] int Register, [In()] [Out()] ref byte Bit, [In()] [Out()] ref bool Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Pwr declares a non-empty default, unlike the empty defaults used elsewhere. SendWrite is
        /// a required ref bool and Cmd a ref short.
        /// </summary>
        [DispId(1610810055)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SendFillPacked([In()] short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] ref short Cmd, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In()] [Out()] ref bool SendWrite, [In()] [Out()] [Optional()] [DefaultParameterValue("pippo")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Master is by value; Node, Ind and Srv are refs and Pwr optional with an empty default.
        /// </summary>
        [DispId(1610810066)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SendEnabled([In()] short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Subject and Msg are required refs. Attachment is optional with an empty default and Pwr
        /// optional without one; Attachment comes first.
        /// </summary>
        [DispId(1610810084)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Service_Email([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Subject, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Attachment, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// NBand is ref here, while Read_Band takes it by value, so a variable is needed.
        /// </summary>
        [DispId(1610810095)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_BandPhonePass([In()] short Master, [In()] [Out()] ref short NBand, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Nine parameters, with each time split into separate hour and minute BSTRs, where
        /// Set_Band takes a single StartHour and StopHour string.
        /// </summary>
        [DispId(1610810096)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_BandPhonePass([In()] short Master, [In()] [Out()] ref short NBand, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
    }
}
