/*
 * Declares a COM interface through which managed code drives an external automation object: calls
 * go through the runtime-callable wrapper to the object behind the Guid, with no managed body
 * behind any member. Strings cross as BSTRs, bools as VARIANT_BOOL, and object results as
 * VARIANTs. Most methods carry a by-reference short named Srv or Svr, and often Ind or Pwr, that
 * the object can rewrite in the caller's variables. No member uses PreserveSig, so a failing
 * HRESULT becomes an exception rather than a return value, and each declared return type is the
 * method's retval.
 */
namespace Drive_Xcomm {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// The Guid is the interface identifier the runtime asks the COM object for, so changing it
    /// makes the cast to this interface fail. With no InterfaceType attribute the interface is
    /// treated as dual, so vtable slots follow declaration order: reordering, inserting or deleting
    /// members shifts every later slot and early-bound calls land on the wrong method. TypeLibType
    /// value 16 is TypeLibTypeFlags.FHidden.
    /// </summary>
    [ComImport()]
    [TypeLibType(((short)(16)))]
    [Guid("56D7FBFE-EEDD-4F06-A886-E5CD05BA202E")]
    public interface XComm___v41 {
        
        /// <summary>
        /// A bool property that marshals as VARIANT_BOOL in both directions; a nonzero value from
        /// the object reads as true.
        /// </summary>
        [DispId(1745027072)]
        bool DisabledServer {
            // The getter and setter share one DispId because COM tells property get from property
            // put by invoke kind, not by id; giving them different ids would break late-bound
            // access.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            [DispId(1745027072)]
            set;
        }
        
        /// <summary>
        /// NCard goes in by value, while Activity, VAddress and Svr are by reference, so the object
        /// may overwrite the caller's variables. Pwr and Delay are optional with no
        /// DefaultParameterValue: a C# caller that leaves them out gets the compiler's default of
        /// the type, which is null for Pwr and 0 for Delay.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809350)]
        void Enabled_Card([In()] int NCard, [In(), Out()] ref short Activity, [In(), Out()] ref int 
                          VAddress, [In(), Out()] ref short Svr, [Optional()] [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In(), Out(), Optional()] ref short Delay);
        
        /// <summary>
        /// VAddress is an int passed by value here, so any change the object makes to it is not
        /// seen by the caller, unlike the by-reference VAddress in Enabled_Card.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809351)]
        void ReadCard([In()] int VAddress, [In(), Out()] ref short Svr, [Optional()] [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// The VARIANT_BOOL result is turned into a managed bool by the marshaler; a failure
        /// HRESULT throws instead of returning false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809352)]
        bool ConnectSRV();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809353)]
        bool ConnectWS();
        
        /// <summary>
        /// All of Msg, Srv and Pwr are required by-reference arguments here, unlike the optional
        /// Pwr of Enabled_Card. From C# the ref keyword may be left off on calls to this COM
        /// interface, in which case the compiler passes temporaries and any values written back are
        /// discarded.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809359)]
        void Send_SMS([In()] [MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In(), 
                       Out()] ref short Srv, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same parameter shape as Send_SMS; only the first argument's name and the DispId differ.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809360)]
        void Send_E_Mail([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In(), 
                          Out()] ref short Srv, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same parameter shape as Send_SMS and Send_E_Mail, dispatched to its own DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809361)]
        void Send_Fax([In()] [MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In(), 
                       Out()] ref short Srv, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// MarshalAs Struct on an object return means a VARIANT comes back, so the caller receives
        /// a boxed value, a string or null for an empty VARIANT and must cast it. Voice is optional
        /// and becomes 0 when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809367)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object LocalVoice([In()] [MarshalAs(UnmanagedType.BStr)] string Msg, [In(), Out(), Optional()] ref short Voice);
        
        /// <summary>
        /// Same signature as LocalVoice under a different DispId, returning a VARIANT the same way.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809368)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object VoiceOnTheNet([In()] [MarshalAs(UnmanagedType.BStr)] string Msg, [In(), Out(), Optional()] ref short Voice);
        
        /// <summary>
        /// Port is a by-reference int and Msg a by-reference BSTR, so both may come back changed;
        /// Srv is optional here, unlike the Send_ methods, and is 0 when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809375)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object WriteSocket([In()] [MarshalAs(UnmanagedType.BStr)] string IP, [In(), Out()] ref int Port, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string 
                           Msg, [In(), Out(), Optional()] ref short Srv);
        
        /// <summary>
        /// One BSTR in, one BSTR out; Pass is by value, so the caller's string is never rewritten.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809382)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SendPassword([In()] [MarshalAs(UnmanagedType.BStr)] string Pass);
        
        /// <summary>
        /// VAddress is a short here, while ReadLogCard and DeleteAllMemoryAux take an int, so a
        /// caller holding an int address must narrow it for this call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809389)]
        void ReadNumTransAux([In()] short VAddress, [In(), Out()] ref short Srv);
        
        /// <summary>
        /// Srv is a ref int here, not the ref short used by most members; a by-reference argument
        /// must match exactly, so a short variable passed with ref will not compile.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809390)]
        void ReadLogCard([In()] int VAddress, [In(), Out()] ref int Srv);
        
        /// <summary>
        /// Srv is a ref int as in ReadLogCard, and Pwr is required rather than optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809391)]
        void DeleteAllMemoryAux([In()] int VAddress, [In(), Out()] ref int Srv, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes no arguments and returns a short straight from the object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809399)]
        short MaxSrv();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809400)]
        short MaxPlc();
        
        /// <summary>
        /// Ind goes in by value while Srv is by reference; the int result is the COM retval.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809401)]
        int PlcType([In()] short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        /// Address is a BSTR by value; Ind and Srv are required by-reference shorts. ShortDt, Value
        /// and Code are optional, so omitting them from C# sends false and two null strings. The
        /// same trailing optional Value and Code pair recurs in WK0, WR, SV, WK1, MY, OH, WL, LDT,
        /// K0, K1, DataPoint, MEV and WY.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809402)]
        int DT([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional()] ref bool ShortDt, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), 
                Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Unlike DT, the address is a short passed by value and the result is a BSTR rather than
        /// an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809403)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK0([In()] short Address, [In(), Out()] ref short Srv, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), 
                    Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Returns a VARIANT_BOOL mapped to bool; PLC_OUT below has the identical shape under its
        /// own DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809406)]
        bool PLC_IN([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809407)]
        bool PLC_OUT([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        /// Same leading Address, Ind and Srv as PLC_IN, plus the optional Value and Code strings,
        /// returning bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809410)]
        bool WR([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional()] [
                MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Same parameters as WR but returns an int instead of a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809411)]
        int SV([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional()] [
               MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Takes only Address, Ind and Srv, with no Value or Code pair, and returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809412)]
        int EV([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        /// Unlike WK0 there is no Srv argument, so the call carries only the short address and the
        /// two optional strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809413)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK1([In()] short Address, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), Out(), Optional()] [
                    MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Same shape as PLC_IN: a string address and two by-reference shorts, returning bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809414)]
        bool MX([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809415)]
        bool MY([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional()] [
                MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// The address is a short by value here, where MX and MY take a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809416)]
        bool IH([In()] short Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        /// Adds the optional Value and Code pair to the shape of IH.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809417)]
        bool OH([In()] short Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref 
                string Value, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Same signature as WR, MY and WY, each under its own DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809420)]
        bool WL([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional()] [
                MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Same signature as DT, including the optional ShortDt flag, under a different DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809421)]
        int LDT([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional()] ref bool ShortDt, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), 
                 Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Ind is by value and Srv by reference; the optional Value and Code strings are null when
        /// omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809422)]
        bool K0([In()] short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), Out(), 
                 Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Same as K0 without the Srv argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809423)]
        bool K1([In()] short Ind, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref 
                string Code);
        
        /// <summary>
        /// Point is sent by value; the BSTR result and the optional by-reference Value and Code are
        /// the only outputs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809439)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DataPoint([In()] [MarshalAs(UnmanagedType.BStr)] string Point, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [
                          In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Sends one string and returns one string; nothing is passed by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809455)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string Send_Log([In()] [MarshalAs(UnmanagedType.BStr)] string Msg);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809463)]
        short MaxEny();
        
        /// <summary>
        /// Ind goes in by value, Srv may be rewritten, and the result is a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809472)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EnergyData([In()] short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        /// Value is sent by value here, and Code is the only optional output.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809473)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string AuxEnergy([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional()] [
                         MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Maps a short to a short through the object, with Srv by reference; VirtualAddress and
        /// VirtualCpu_Address take a short CPU_Address too but return an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809474)]
        short CPU_Address([In()] short Address, [In(), Out()] ref short Srv);
        
        /// <summary>
        /// level, Data and Ora are required by-reference strings, so they may come back rewritten;
        /// XData1 and XData2 are optional and null when left out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809482)]
        short Local_card([In()] [MarshalAs(UnmanagedType.BStr)] string Num_card, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string level, [In(), Out()] [
                         MarshalAs(UnmanagedType.BStr)] ref string Data, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Ora, [In(), Out(), Optional()] [
                         MarshalAs(UnmanagedType.BStr)] ref string XData1, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string XData2);
        
        /// <summary>
        /// Inizio and Fine travel as strings and Address as a by-reference short; Set_Band has the
        /// same parameter shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809483)]
        void Set_Fasce([In()] short Num_Fascia, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref 
                       string Fine, [In(), Out()] ref short Address, [In(), Out()] ref short Svr, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Code is an int by value; Data is an optional by-reference string that is null when
        /// omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809491)]
        void Busy([In()] int Code, [In(), Out()] ref short Srv, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Data);
        
        /// <summary>
        /// NameFile is by value here, while VideoCapture and MyVideo take it by reference and may
        /// rewrite the caller's string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809492)]
        void FrameCapture([In()] [MarshalAs(UnmanagedType.BStr)] string NameFile, [In(), Out(), Optional()] ref short Srv);
        
        /// <summary>
        /// TimeRecorder is a short by value; Srv is optional and 0 when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809493)]
        void VideoCapture([In()] short TimeRecorder, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In(), Out(), Optional()] ref short Srv);
        
        /// <summary>
        /// SetLowerLimit below has the same shape; both send a short by value with an optional Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809494)]
        void SetUpperLimit([In()] short Value, [In(), Out(), Optional()] ref short Srv);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809495)]
        void SetLowerLimit([In()] short Value, [In(), Out(), Optional()] ref short Srv);
        
        /// <summary>
        /// Destination is an int by value, with NameFile by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809496)]
        void MyVideo([In()] int Destination, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In(), Out(), Optional()] ref short Srv);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809502)]
        int VirtualAddress([In()] short CPU_Address, [In(), Out()] ref short Srv);
        
        /// <summary>
        /// The result is a single-precision float marshaled as a COM float.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809507)]
        float TaskTime([In()] int Process, [In(), Out()] ref short Srv);
        
        /// <summary>
        /// A command string in and a result string out; SysCnfAux and SysCnfPlc add an optional
        /// by-reference Value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809508)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnf([In()] [MarshalAs(UnmanagedType.BStr)] string Command);
        
        /// <summary>
        /// Address is a short by value and the result is a BSTR; MEV adds the optional Value and
        /// Code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809521)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MSV([In()] short Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809522)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MEV([In()] short Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref 
                   string Value, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Pwr is required here, unlike the many members where it is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809530)]
        void ResetInput([In()] short Ind, [In(), Out()] ref short Srv, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// ValueLed goes by value while ValueBuzzer, Ind and Srv are by reference; Pwr is required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809538)]
        void SetLedPRX([In()] short ValueLed, [In(), Out()] ref short ValueBuzzer, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out()] [
                       MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Num_Inp is by value and Pwr is required, as in ResetInput, with Ind added.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809546)]
        void ResetOneInput([In()] short Num_Inp, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref 
                           string Pwr);
        
        /// <summary>
        /// WriteDSPBackLight below has the same parameter shape; Value is by value and TimeOFF by
        /// reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809554)]
        void WriteDSPBuzzer([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In(), Out()] ref short TimeOFF, [In(), Out()] ref short Ind, [In(), Out()] ref 
                            short Srv, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809555)]
        void WriteDSPBackLight([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In(), Out()] ref short TimeOFF, [In(), Out()] ref short Ind, [In(), 
                                Out()] ref short Srv, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Every parameter after Msg is a required by-reference short except the optional Pwr, so
        /// each must be supplied; if ref is left off in C#, the compiler passes temporaries and any
        /// rewritten values are lost.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809556)]
        void DSPWriteMsg([In()] [MarshalAs(UnmanagedType.BStr)] string Msg, [In(), Out()] ref short Num_Line, [In(), Out()] ref short LineMode, [In(), Out()] ref 
                         short BuzzMode, [In(), Out()] ref short BuzzTime, [In(), Out()] ref short LedMode, [In(), Out()] ref short LedTime, [In(), Out()] ref short 
                         Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Only MsgL1 is by value; MsgL2 and MsgL3 are by reference and may be rewritten. Unlike
        /// DSPWriteMsg there is no Num_Line argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809557)]
        void DSPWrite3Msg([In()] [MarshalAs(UnmanagedType.BStr)] string MsgL1, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In(), 
                           Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In(), Out()] ref short LineMode, [In(), Out()] ref short BuzzMode, [In(), 
                           Out()] ref short BuzzTime, [In(), Out()] ref short LedMode, [In(), Out()] ref short LedTime, [In(), Out()] ref short Ind, [In(), 
                           Out()] ref short Srv, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Adds a by-reference MsgL4 to the shape of DSPWrite3Msg.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809558)]
        void DSPWrite4Msg([In()] [MarshalAs(UnmanagedType.BStr)] string MsgL1, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In(), 
                           Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In(), 
                           Out()] ref short LineMode, [In(), Out()] ref short BuzzMode, [In(), Out()] ref short BuzzTime, [In(), Out()] ref short LedMode, [In(), 
                           Out()] ref short LedTime, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref 
                           string Pwr);
        
        /// <summary>
        /// Pwr is optional and null when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809559)]
        void ReadDisplay([In()] short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Button is a short by value; Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809567)]
        void ResetButtonDSP([In()] short Button, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] 
                            ref string Pwr);
        
        /// <summary>
        /// Same shape as SysCnfPlc; Value is null if omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809584)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfAux([In()] [MarshalAs(UnmanagedType.BStr)] string Command, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809585)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfPlc([In()] [MarshalAs(UnmanagedType.BStr)] string Command, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Sends a single string and returns nothing; failure can only surface as an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809586)]
        void ProcessName([In()] [MarshalAs(UnmanagedType.BStr)] string Name);
        
        /// <summary>
        /// WordOut is the first parameter and is by reference, so the string the caller sends may
        /// come back changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809594)]
        void SetAllOutput([In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), 
                           Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Code is an int by value; both Value and Pwr are optional and null when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809595)]
        void SubCode([In()] int Code, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref 
                     string Value, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Value is a short by value, with Ind and Srv by reference and Pwr optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809596)]
        void ReadLogCassaforte([In()] short Value, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref 
                               string Pwr);
        
        /// <summary>
        /// CardNum is a by-reference int and level a by-reference short, while CodeImp is by value.
        /// Data1 and Data2 are optional and become 0 when omitted; the result is a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809618)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WriteCard([In()] int CodeImp, [In(), Out()] ref int CardNum, [In(), Out()] ref short level, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref 
                         string FlagControl, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref 
                         string HourScad, [In(), Out()] ref short Timeframes, [In(), Out(), Optional()] ref int Data1, [In(), Out(), Optional()] ref int Data2);
        
        /// <summary>
        /// The optional CodeB and LivB come after the optional Pwr, so a positional C# call that
        /// sets CodeB must also supply Pwr, unless named arguments are used.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809627)]
        void WriteValidCode([In()] int CodeA, [In(), Out()] ref short LivA, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional()] [
                            MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In(), Out(), Optional()] ref int CodeB, [In(), Out(), Optional()] ref short LivB);
        
        /// <summary>
        /// value1 and value2 are required; Code and value3 through Value8 are optional. Parameter
        /// names differ in case (value3 but Value4), and C# named arguments must match that case
        /// exactly.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809638)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MDT([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string value1, [In(), Out()] [
                    MarshalAs(UnmanagedType.BStr)] ref string value2, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional()] [
                    MarshalAs(UnmanagedType.BStr)] ref string Code, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string value3, [In(), Out(), Optional()] [
                    MarshalAs(UnmanagedType.BStr)] ref string Value4, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value5, [In(), Out(), 
                    Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value6, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value7, [
                    In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value8);
        
        /// <summary>
        /// Value is an int by value, not a string as in CommandScene.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809647)]
        void SetOutPrx([In()] int Value, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref 
                       string Pwr);
        
        /// <summary>
        /// Same signature as WR, MY and WL, under its own DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809662)]
        bool WY([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional()] [
                MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// The byte result is the COM retval for a string input.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809671)]
        byte ByteDecode([In()] [MarshalAs(UnmanagedType.BStr)] string CodeByte);
        
        /// <summary>
        /// Value is a string by value; Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809680)]
        void CommandScene([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional()] [
                          MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Both arguments are shorts; only Srv is by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809681)]
        void ReadDimmer([In()] short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        /// Register is by value while Value is a by-reference short, so the caller's Value may be
        /// rewritten.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809682)]
        void WriteDimmer([In()] short Register, [In(), Out()] ref short Value, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional()] [
                         MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// No arguments and no result, so the only sign of failure is an exception from the
        /// HRESULT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809691)]
        void StartServer();
        
        /// <summary>
        /// Same shape as StartServer under its own DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809692)]
        void StartWorkstation();
        
        /// <summary>
        /// ISActive is a by-reference bool marshaled as VARIANT_BOOL; the int result is the retval.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809693)]
        int SerchApp([In()] [MarshalAs(UnmanagedType.BStr)] string myName, [In(), Out()] ref bool ISActive);
        
        /// <summary>
        /// lForm crosses as an IDispatch pointer by reference, so the callee may replace the
        /// caller's object reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809719)]
        void LockMouse([In(), Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object lForm);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809720)]
        void UnlockMouse();
        
        /// <summary>
        /// Flag is a short by value; Value is optional and null when omitted, with a bool result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809737)]
        bool Ext_Process_Flag([In()] short Flag, [In(), Out()] ref short Srv, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// WriteDSPSetting below has the same shape with Code in place of Value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809746)]
        void WriteEnabledCnfDSP([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional()] [
                                MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809747)]
        void WriteDSPSetting([In()] [MarshalAs(UnmanagedType.BStr)] string Code, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional()] [
                             MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Id is by reference next to Srv; Value is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809756)]
        void MultimediaPlayer([In()] [MarshalAs(UnmanagedType.BStr)] string Cmd, [In(), Out()] ref short Id, [In(), Out()] ref short Srv, [In(), Out(), Optional()] [
                              MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// key is a short by value and the four strings are all required by-reference BSTRs that
        /// the object may rewrite.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809758)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IntSyswin([In()] short key, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string name1, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string 
                         name2, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// CounterIn2 and CounterIn3 below share this shape under separate DispIds, each returning
        /// a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809768)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn1([In()] short Ind, [In(), Out()] ref short Srv);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809769)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn2([In()] short Ind, [In(), Out()] ref short Srv);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809770)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn3([In()] short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        /// Same arguments as the CounterIn methods but returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809771)]
        void ReadCounter([In()] short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        /// No arguments; the BSTR result is the only output.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809772)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ObjVersion();
        
        /// <summary>
        /// Value carries DefaultParameterValue(""), so omitting it from C# sends an empty string,
        /// while omitting Code, which has no default, sends null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809787)]
        int DTHP([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In(), Out()] ref short NumReg, [In(), Out()] ref short Ind, [In(), Out()] ref short 
                 Srv, [In(), Out(), Optional(), DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref 
                 string Code);
        
        /// <summary>
        /// Returns a Flag value; Address is a short by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809788)]
        Flag HP_ReadIO([In()] short Address, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        /// Root, key, Section and nameValue are required by-reference strings. Value defaults to
        /// "*" when omitted, not to null or an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809798)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string XML([In()] [MarshalAs(UnmanagedType.BStr)] string Registry, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Root, [In(), Out()] [
                    MarshalAs(UnmanagedType.BStr)] ref string key, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Section, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref 
                    string nameValue, [In(), Out(), Optional(), DefaultParameterValue("*")] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Buffer is an int by value; the result is a float.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809817)]
        float BufferCount([In()] int Buffer, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        /// Pause has a C# default of 10, so a call with no arguments sends 10.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809819)]
        void CallFilter([In()] int Pause = 10);
        
        /// <summary>
        /// Index is by value; Ind and Srv are by reference and Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809830)]
        void ReadDaikinMode([In()] short Index, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref 
                            string Pwr);
        
        /// <summary>
        /// Value is a by-reference string, so a read can hand its data back through it; no Pwr is
        /// taken.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809841)]
        void HP_ReadConfiguration([In()] int Command, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), Out()] ref short Ind, [In(), 
                                   Out()] ref short Srv);
        
        /// <summary>
        /// Same as HP_ReadConfiguration plus a required Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809842)]
        void HP_WriteConfiguration([In()] int Command, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In(), Out()] ref short Ind, [In(), 
                                    Out()] ref short Srv, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master and Node are by reference here, where HP_WriteChrono takes Master by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809843)]
        void HP_ReadChrono([In()] short DayWeek, [In(), Out()] ref short Master, [In(), Out()] ref short Node, [In(), Out()] ref short Ind, [In(), Out()] ref 
                           short Srv);
        
        /// <summary>
        /// All eight Hour arguments, DayWeek, Ind, Srv and Pwr are required; nothing after Master
        /// is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809844)]
        void HP_WriteChrono([In()] short Master, [In(), Out()] ref short Node, [In(), Out()] ref short Group, [In(), Out()] ref short Hour1, [In(), Out()] ref 
                            short Hour2, [In(), Out()] ref short Hour3, [In(), Out()] ref short Hour4, [In(), Out()] ref short Hour5, [In(), Out()] ref short Hour6, [
                            In(), Out()] ref short Hour7, [In(), Out()] ref short Hour8, [In(), Out()] ref short DayWeek, [In(), Out()] ref short Ind, [In(), Out()] ref 
                            short Srv, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// IS_Slave is a by-reference bool marshaled as VARIANT_BOOL, alongside two by-reference
        /// shorts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809845)]
        void ResetOneInputIO([In()] short Num_Inp, [In(), Out()] ref short MasterIO, [In(), Out()] ref short SlaveIO, [In(), Out()] ref bool IS_Slave, [In(), Out()] ref 
                             short Ind, [In(), Out()] ref short Srv, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Mode is a byte by value. Attended is optional and false when omitted; Pwr defaults to an
        /// empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809856)]
        void DMX_SetValue([In()] byte Mode, [In(), Out()] ref short Channel, [In(), Out()] ref short Value, [In(), Out()] ref short Delay1, [In(), Out()] ref 
                          short Delay2, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional()] ref bool Attended, [In(), Out(), Optional(), DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string 
                          Pwr);
        
        /// <summary>
        /// Same Mode and Channel shape as DMX_SetValue, with no Value or Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809857)]
        void DMX_ReadValue([In()] byte Mode, [In(), Out()] ref short Channel, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        /// Identical signature to DMX_ReadValue under a different DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809858)]
        void DMX_ReadDefaultValue([In()] byte Mode, [In(), Out()] ref short Channel, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        /// Value is a by-reference byte here, limited to 0–255, while DMX_SetValue takes a short
        /// Value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809859)]
        void DMX_WriteDefaultValue([In()] byte Mode, [In(), Out()] ref short Channel, [In(), Out()] ref byte Value, [In(), Out()] ref short Ind, [In(), 
                                    Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Pwr defaults to an empty string when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809860)]
        void DMX_Reset([In()] short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string 
                       Pwr);
        
        /// <summary>
        /// Ind is a ref int here, not a ref short; ReadValue below shares this exact shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809871)]
        void WriteValue([In()] int XC_Code, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Data, [In(), Out()] ref int Ind, [In(), Out()] ref 
                        short Srv, [In(), Out(), Optional(), DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809872)]
        void ReadValue([In()] int XC_Code, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Data, [In(), Out()] ref int Ind, [In(), Out()] ref 
                       short Srv, [In(), Out(), Optional(), DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes an int and returns a Flag value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809873)]
        Flag WordDecode([In()] int WordValue);
        
        /// <summary>
        /// Master defaults to 5 when omitted; Pwr has no default and is null when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809884)]
        void Enabled_Phone([In()] [MarshalAs(UnmanagedType.BStr)] string NPhone, [In(), Out()] ref short Activity, [In(), Out()] ref 
                           int VAddress, [In(), Out()] ref short Svr, [In(), Out(), Optional(), DefaultParameterValue(((short)(5)))] ref 
                           short Master, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// MasterHP is an optional bool, false when omitted; Pwr defaults to an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809885)]
        void DeleteGsmLog([In()] int Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In(), Out(), Optional()] ref bool MasterHP);
        
        /// <summary>
        /// NumLog defaults to 65535 when omitted; MasterHP is a bool here as in DeleteGsmLog.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809886)]
        void ReadGsmLog([In()] int Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In(), Out(), Optional()] ref bool MasterHP, [In(), Out(), Optional(), DefaultParameterValue(((int)(65535)))] ref 
                          int NumLog);
        
        /// <summary>
        /// MasterHP is a short here, defaulting to 0, not the bool of the GSM log methods, so the
        /// same variable cannot serve both by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809887)]
        void CheckPhone([In()] [MarshalAs(UnmanagedType.BStr)] string NPhone, [In(), Out()] ref int Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// Same MasterHP short default of 0 as CheckPhone.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809888)]
        void ReadPhone([In()] int Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// Same shape as ReadPhone under its own DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809889)]
        void DeleteAllPhone([In()] int Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// MyMonth is an optional byte, 0 when omitted; MyYear and RootData are optional strings,
        /// null when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809890)]
        void Log_Show([In()] [MarshalAs(UnmanagedType.BStr)] string NameFile, [In(), Out(), Optional()] ref byte MyMonth, [In(), Out(), Optional()] [
                      MarshalAs(UnmanagedType.BStr)] ref string MyYear, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string RootData);
        
        /// <summary>
        /// Adds a by-reference Ind to the shape of Send_SMS; Pwr stays required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809898)]
        void Send_SMS_HP([In()] [MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In(), 
                          Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// An int in and an int out, converted by the object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809909)]
        int WordToInteger([In()] int Valore);
        
        /// <summary>
        /// The same int-to-int shape as WordToInteger.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809910)]
        int IntegertoWord([In()] int Value);
        
        /// <summary>
        /// Adds a by-reference TimeFrame to the shape of Enabled_Phone; Master again defaults to 5.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809921)]
        void Enabled_PhonePass([In()] [MarshalAs(UnmanagedType.BStr)] string NPhone, [In(), Out()] ref short Activity, [In(), Out()] ref short TimeFrame, [In(), 
                               Out()] ref int VAddress, [In(), Out()] ref short Svr, [In(), Out(), Optional(), DefaultParameterValue(((short)(5)))] ref short Master, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is a ref int here; Pwr defaults to an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809932)]
        void Read_Band([In()] short NBand, [In(), Out()] ref int Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] 
                       ref string Pwr);
        
        /// <summary>
        /// Same shape as Set_Fasce; StartHour and StopHour are single strings, not split into hour
        /// and minute as in Set_BandPhonePass.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809933)]
        void Set_Band([In()] short NBand, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref 
                      string StopHour, [In(), Out()] ref short Address, [In(), Out()] ref short Svr, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] 
                      ref string Pwr);
        
        /// <summary>
        /// DALI_OnOff_Group below has the same shape with Group in place of Ballast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809944)]
        void DALI_OnOff_Ballast([In()] short Master, [In(), Out()] ref short Line, [In(), Out()] 
                                ref short Ballast, [In(), Out()] ref short Value, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] 
                                ref string Pwr);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809945)]
        void DALI_OnOff_Group([In()] short Master, [In(), Out()] ref short Line, [In(), Out()] 
                              ref short Group, [In(), Out()] ref short Value, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue("")] 
                              [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// level and Fade travel as by-reference bytes, each limited to 0–255.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809946)]
        void DALI_Dimmer_Ballast([In()] short Master, [In(), Out()] ref short Line, [In(), Out()] 
                                 ref short Ballast, [In(), Out()] ref byte level, [In(), Out()] ref byte Fade, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] 
                                 ref string Pwr);
        
        /// <summary>
        /// Same as DALI_Dimmer_Ballast with Group in place of Ballast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809947)]
        void DALI_Dimmer_Group([In()] short Master, [In(), Out()] ref short Line, [In(), Out()] 
                               ref short Group, [In(), Out()] ref byte level, [In(), Out()] ref byte Fade, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] 
                               ref string Pwr);
        
        /// <summary>
        /// SceneL1 and SceneL2 are by-reference System.Array values, so the callee may hand back
        /// different arrays; the declaration places no limit on element type or length.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809948)]
        void DALI_Go_To_Scene([In()] short Master, [In(), Out()] ref Array SceneL1, [In(), Out()] ref Array SceneL2, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] 
                              ref string Pwr);
        
        /// <summary>
        /// Ind is by value and Srv by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809949)]
        void HP_ReadStatusDALI([In()] short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        /// Every parameter is by reference, so Master, Node, PacWrite, Cmd and subCmd may all come
        /// back changed; the packet is returned as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809968)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FillPacket([In(), Out()] ref short Master, [In(), Out()] ref short Node, [In(), Out()] ref bool PacWrite, [In(), Out()] ref int Cmd, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] 
                          ref string subCmd);
        
        /// <summary>
        /// Value is a by-reference int; Pwr defaults to an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809979)]
        void Set_Digital_AV([In()] short Master, [In(), Out()] ref short Zone, [In(), Out()] ref int Value, [In(), Out()] ref short Ind, [In(), Out()] ref 
                            short Srv, [In(), Out(), Optional(), DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Reads with Master by value and Zone by reference, taking no Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809980)]
        void Read_Digital_AV([In()] short Master, [In(), Out()] ref short Zone, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        /// Adds a by-reference Command to the shape of Set_Digital_AV.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809981)]
        void Set_Analog_AV([In()] short Master, [In(), Out()] ref short Zone, [In(), Out()] ref 
                           short Command, [In(), Out()] ref int Value, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string 
                           Pwr);
        
        /// <summary>
        /// Same as Read_Digital_AV plus a by-reference Command.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809982)]
        void Read_Analog_AV([In()] short Master, [In(), Out()] ref short Zone, [In(), Out()] 
                            ref short Command, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        /// Scenery is a by-reference short; Pwr defaults to an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809983)]
        void Set_Scenery_AV([In()] short Master, [In(), Out()] ref short Scenery, [In(), Out()] 
                            ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// IR_Command is a by-reference System.Array that the callee may replace.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809984)]
        void IR_Command_AV([In()] short Master, [In(), Out()] ref Array IR_Command, [In(), Out()] 
                           ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Pwr defaults to an empty string when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809995)]
        void Reset_AV([In()] short Master, [In(), Out()] ref short Ind, [In(), Out()] ref 
                      short Srv, [In(), Out(), Optional(), DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Unlike VirtualAddress, Master and Node are also passed by reference and may be
        /// rewritten.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810011)]
        int VirtualCpu_Address([In()] short CPU_Address, [In(), Out()] ref short Master, [In(), 
                                Out()] ref short Node, [In(), Out()] ref short Srv);
        
        /// <summary>
        /// Value is by value with a default of an empty string, while Code is an optional
        /// by-reference string that is null when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810014)]
        bool StandbySvr([In(), Optional(), DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] string Value, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Ind is by value and Srv by reference, with no result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810025)]
        void Status([In()] short Ind, [In(), Out()] ref short Srv);
        
        /// <summary>
        /// Bit is a by-reference byte and Value a by-reference bool, so both may be rewritten; the
        /// int result is the retval.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810041)]
        int WriteBit([In()] int Register, [In(), Out()] 
                     ref byte Bit, [In(), Out()] ref bool Value, [In(), Out()] ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Unlike FillPacket, Master is by value and Cmd is a short, not an int. Pwr defaults to
        /// the literal "pippo" when omitted, not to the empty string the other defaulted Pwr
        /// parameters use.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810055)]
        void SendFillPacked([In()] short Master, [In(), Out()] ref short Node, [In(), Out()] ref 
                            short Ind, [In(), Out()] ref short Srv, [In(), Out()] ref short Cmd, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In(), 
                             Out()] ref bool SendWrite, [In(), Out(), Optional(), DefaultParameterValue("pippo")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Node, Ind and Srv are by reference; Pwr defaults to an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810066)]
        void SendEnabled([In()] short Master, [In(), Out()] ref short Node, [In(), Out()] ref 
                         short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Subject and Msg are required by-reference strings. Attachment defaults to an empty
        /// string, while Pwr has no default and is null when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810084)]
        void Service_Email([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In(), Out()] [
                            MarshalAs(UnmanagedType.BStr)] ref string Subject, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In(), Out()] ref short Srv, [In(), Out(), Optional(), 
                            DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Attachment, [In(), Out(), Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// NBand is by reference here, where Read_Band takes it by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810095)]
        void Read_BandPhonePass([In()] short Master, [In(), Out()] ref short NBand, [In(), Out()] 
                                ref short Ind, [In(), Out()] ref short Srv, [In(), Out(), Optional(), DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Start and stop times travel as four separate strings for hour and minute, all required
        /// and by reference; Pwr defaults to an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810096)]
        void Set_BandPhonePass([In()] short Master, [In(), Out()] ref short NBand, [In(), Out()] 
                               [MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref 
                               string StopHour, [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In(), Out()] ref short Ind, [In(), Out()] 
                               ref short Srv, [In(), Out(), Optional(), DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
    }
}
