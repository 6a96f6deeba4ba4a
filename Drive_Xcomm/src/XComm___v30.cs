#pragma warning disable 1591

namespace Drive_Xcomm
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// XComm___v30
    /// </summary>
    [TypeLibType(((short)(16)))]
    [Guid("0d3a8bb5-2438-4b86-9ffc-f8ac8f0fdabb")]
    [ComImport()]
    public interface XComm___v30
    {

        #region “ Operative System ”

        /// <summary>
        /// Read-write bool property that COM sees as a single property, because the getter and
        /// setter carry this same DispId. Late-bound callers reach both accessors through that one
        /// number. Early-bound calls use the two vtable slots in the order the accessors are
        /// written, get before set. Reordering the accessors or the members around them would shift
        /// every later slot.
        /// </summary>
        [DispId(1745027072)]
        bool DisabledServer
        {
            // The getter has no managed body; the runtime supplies it by calling into the COM
            // object and converting the returned COM boolean into a managed bool.
            [DispId(1745027072)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            get;
            // The In marker on the implicit value argument makes the new flag travel only into the
            // COM object; nothing is copied back to the caller.
            [DispId(1745027072)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            set;
        }

        /// <summary>
        /// NCard goes in by value, but every other argument is passed by reference with In and Out.
        /// Activity, VAddress, Svr, Pwr and Delay can therefore all be rewritten by the COM object,
        /// so pass copies if the originals must stay unchanged. Pwr and Delay are marked Optional,
        /// so callers that honor that marker may leave them out.
        /// </summary>
        [DispId(1610809350)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Enabled_Card(
            [In()] int NCard, 
            [In()] [Out()] ref short Activity, 
            [In()] [Out()] ref int VAddress, 
            [In()] [Out()] ref short Svr, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr, 
            [In()] [Out(), Optional()] ref short Delay);
        
        /// <summary>
        /// VAddress is a one-way int, while Svr and the optional BSTR Pwr return through the same
        /// references that carried them in.
        /// </summary>
        [DispId(1610809351)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ReadCard(
            [In()] int VAddress, 
            [In()] [Out()] ref short Svr, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes no arguments and returns a bool. Whatever the call depends on must already be held
        /// by the COM object, since only the return value crosses the boundary.
        /// </summary>
        [DispId(1610809352)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool ConnectSRV();
        
        /// <summary>
        /// Same shape as ConnectSRV under its own DispId. The two occupy distinct slots, so
        /// swapping their declaration order would swap which implementation an early-bound call
        /// reaches.
        /// </summary>
        [DispId(1610809353)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool ConnectWS();
        
        /// <summary>
        /// PhoneNumber is a one-way BSTR, but Msg, Srv and Pwr are by reference and none of them is
        /// optional, so every caller supplies all four.
        /// </summary>
        [DispId(1610809359)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Send_SMS(
            [In(), MarshalAs(UnmanagedType.BStr)] string PhoneNumber, 
            [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Msg, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same argument layout as Send_SMS, with Address in place of PhoneNumber. Msg is In and
        /// Out, so the caller's string variable may be replaced by whatever string the object
        /// writes back.
        /// </summary>
        [DispId(1610809360)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Send_E_Mail(
            [In(), MarshalAs(UnmanagedType.BStr)] string Address, 
            [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Msg, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Mirrors Send_SMS and Send_E_Mail argument for argument, so a single calling routine can
        /// feed all three, changing only the first string and the method chosen.
        /// </summary>
        [DispId(1610809361)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Send_Fax(
            [In(), MarshalAs(UnmanagedType.BStr)] string FaxNumber, 
            [In(), Out(), MarshalAs(UnmanagedType.BStr)] ref string Msg, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// UnmanagedType.Struct marshals the object result as a VARIANT. The managed caller
        /// receives a boxed value or null and must test its runtime type before using it. Voice is
        /// an optional short passed by reference.
        /// </summary>
        [DispId(1610809367)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object LocalVoice(
            [In(), MarshalAs(UnmanagedType.BStr)] string Msg, 
            [In()] [Out(), Optional()] ref short Voice);
        
        /// <summary>
        /// Shares the LocalVoice signature exactly, including the VARIANT return and the optional
        /// by-reference Voice, so both can be called from one code path.
        /// </summary>
        [DispId(1610809368)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object VoiceOnTheNet(
            [In(), MarshalAs(UnmanagedType.BStr)] string Msg, 
            [In()] [Out(), Optional()] ref short Voice);
        
        /// <summary>
        /// IP is the only by-value argument. Port, Msg and the optional Srv are In and Out, so the
        /// int passed as Port may come back altered. The VARIANT result needs the same runtime type
        /// check as LocalVoice's.
        /// </summary>
        [DispId(1610809375)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object WriteSocket(
            [In(), MarshalAs(UnmanagedType.BStr)] string IP, 
            [In()] [Out()] ref int Port, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string Msg, 
            [In()] [Out(), Optional()] ref short Srv);
        
        /// <summary>
        /// One BSTR goes in and one comes back. The argument is one-way, so only the return value
        /// carries data back to the caller.
        /// </summary>
        [DispId(1610809382)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SendPassword(
            [In(), MarshalAs(UnmanagedType.BStr)] string Pass);
        
        /// <summary>
        /// VAddress is a short here, while ReadCard and ReadLogCard take it as an int. A caller
        /// holding an int address must narrow it, which cannot represent values outside -32768 to
        /// 32767.
        /// </summary>
        [DispId(1610809389)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ReadNumTransAux(
            [In()] short VAddress, 
            [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Srv is an int in this call, unlike the short Srv most members take. Because it is passed
        /// by reference, the caller's variable must be an int exactly.
        /// </summary>
        [DispId(1610809390)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ReadLogCard(
            [In()] int VAddress, 
            [In()] [Out()] ref int Srv);
        
        /// <summary>
        /// Takes an int Srv, like ReadLogCard. Pwr is required here rather than optional, and both
        /// return through their references.
        /// </summary>
        [DispId(1610809391)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DeleteAllMemoryAux(
            [In()] int VAddress, 
            [In()] [Out()] ref int Srv, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes no arguments, so the short it returns can depend only on what the COM object
        /// holds.
        /// </summary>
        [DispId(1610809399)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        short MaxSrv();
        
        /// <summary>
        /// Same zero-argument, short-returning shape as MaxSrv and MaxEny; only DispId and slot
        /// tell the three apart.
        /// </summary>
        [DispId(1610809400)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        short MaxPlc();
        
        /// <summary>
        /// Ind is a by-value short here, not a reference as in most members. The int comes back as
        /// the return value, and Srv can be rewritten beside it.
        /// </summary>
        [DispId(1610809401)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int PlcType(
            [In()] short Ind, 
            [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Address is a one-way BSTR, while Ind and Srv are by reference. ShortDt, Value and Code
        /// are optional, so callers that honor Optional can pass just the first three. The int
        /// comes back as the return value.
        /// </summary>
        [DispId(1610809402)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int DT(
            [In(), MarshalAs(UnmanagedType.BStr)] string Address, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional()] ref bool ShortDt, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address is a short here, not a BSTR as in DT, so the same parameter name carries
        /// different types across members and must be matched per call. Returns a BSTR, with the
        /// optional by-reference Value and Code also able to carry strings back.
        /// </summary>
        [DispId(1610809403)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK0(
            [In()] short Address, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Returns a bool. Address is a BSTR, and Ind and Srv are by reference. None of the
        /// arguments is optional, so every caller supplies all three.
        /// </summary>
        [DispId(1610809406)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool PLC_IN(
            [In(), MarshalAs(UnmanagedType.BStr)] string Address, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Signature identical to PLC_IN; only the DispId and vtable slot distinguish them.
        /// </summary>
        [DispId(1610809407)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool PLC_OUT(
            [In(), MarshalAs(UnmanagedType.BStr)] string Address, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Bool-returning relative of DT without ShortDt: Address, by-reference Ind and Srv, then
        /// optional by-reference Value and Code.
        /// </summary>
        [DispId(1610809410)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool WR(
            [In(), MarshalAs(UnmanagedType.BStr)] string Address, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Same arguments as WR but returns an int instead of a bool, so a caller switching between
        /// them must change the variable that receives the result.
        /// </summary>
        [DispId(1610809411)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int SV(
            [In(), MarshalAs(UnmanagedType.BStr)] string Address, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Takes only Address, Ind and Srv, with no optional strings, and returns an int.
        /// </summary>
        [DispId(1610809412)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int EV(
            [In(), MarshalAs(UnmanagedType.BStr)] string Address, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Unlike WK0, it has no Srv argument: after the short Address come only the optional Value
        /// and Code. Calling helpers built around Srv cannot be reused here unchanged.
        /// </summary>
        [DispId(1610809413)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK1(
            [In()] short Address, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Same three-argument, bool-returning shape as PLC_IN.
        /// </summary>
        [DispId(1610809414)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool MX(
            [In(), MarshalAs(UnmanagedType.BStr)] string Address, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Adds optional Value and Code to the MX arguments, which makes its layout match WR
        /// exactly.
        /// </summary>
        [DispId(1610809415)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool MY(
            [In(), MarshalAs(UnmanagedType.BStr)] string Address, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Address is a one-way short here, whereas MX and PLC_IN take it as a BSTR.
        /// </summary>
        [DispId(1610809416)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool IH(
            [In()] short Address, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Short-address counterpart of MY, with optional Value and Code after Ind and Srv.
        /// </summary>
        [DispId(1610809417)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool OH(
            [In()] short Address, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Same signature as WR, MY and WY; only DispId and slot separate them.
        /// </summary>
        [DispId(1610809420)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool WL(
            [In(), MarshalAs(UnmanagedType.BStr)] string Address, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Matches DT argument for argument, including the optional by-reference ShortDt flag, and
        /// also returns an int.
        /// </summary>
        [DispId(1610809421)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int LDT(
            [In(), MarshalAs(UnmanagedType.BStr)] string Address, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional()] ref bool ShortDt, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Ind is a by-value short rather than a reference. It is followed by Srv and the optional
        /// Value and Code, and the call returns a bool.
        /// </summary>
        [DispId(1610809422)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool K0(
            [In()] short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Like K0 without the Srv argument, just as WK1 drops Srv compared with WK0.
        /// </summary>
        [DispId(1610809423)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool K1(
            [In()] short Ind, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Point goes in as a one-way BSTR. The result is a BSTR, and the optional Value and Code
        /// can carry further strings back.
        /// </summary>
        [DispId(1610809439)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DataPoint(
            [In(), MarshalAs(UnmanagedType.BStr)] string Point, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// One BSTR in, one BSTR back, and no by-reference arguments, so the caller's Msg is never
        /// altered.
        /// </summary>
        [DispId(1610809455)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string Send_Log(
            [In(), MarshalAs(UnmanagedType.BStr)] string Msg);
        
        /// <summary>
        /// Zero-argument short query with the same shape as MaxSrv and MaxPlc.
        /// </summary>
        [DispId(1610809463)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        short MaxEny();
        
        /// <summary>
        /// Ind goes in by value and Srv returns by reference; the BSTR return value is the only
        /// other data that comes back.
        /// </summary>
        [DispId(1610809472)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EnergyData(
            [In()] short Ind, 
            [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Value is a one-way BSTR, so unlike in most members it cannot be rewritten. Ind and Srv
        /// are references, Code is optional, and a BSTR is returned.
        /// </summary>
        [DispId(1610809473)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string AuxEnergy(
            [In(), MarshalAs(UnmanagedType.BStr)] string Value, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Takes a short Address by value and returns a short. VirtualAddress further down returns
        /// an int instead, so results from the two need different variable types.
        /// </summary>
        [DispId(1610809474)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        short CPU_Address(
            [In()] short Address, 
            [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Num_card is one-way. level, Data and Ora are required by-reference BSTRs, and XData1 and
        /// XData2 are optional ones. The short result returns alongside them.
        /// </summary>
        [DispId(1610809482)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        short Local_card(
            [In(), MarshalAs(UnmanagedType.BStr)] string Num_card, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string level, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string Data, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string Ora, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string XData1, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string XData2);
        
        /// <summary>
        /// Num_Fascia goes in by value. Inizio and Fine are required strings passed by reference,
        /// followed by Address and Svr as shorts and an optional Pwr. Set_Band further down has
        /// this same layout.
        /// </summary>
        [DispId(1610809483)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Set_Fasce(
            [In()] short Num_Fascia, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string Inizio, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string Fine, 
            [In()] [Out()] ref short Address, 
            [In()] [Out()] ref short Svr, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Code here is a one-way int, while other members use Code as an optional by-reference
        /// BSTR. Srv and the optional Data return through their references.
        /// </summary>
        [DispId(1610809491)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Busy(
            [In()] int Code, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Data);
        
        /// <summary>
        /// NameFile is one-way, and Srv is optional here, which most members do not allow, so
        /// callers that honor Optional may pass the file name alone.
        /// </summary>
        [DispId(1610809492)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void FrameCapture(
            [In(), MarshalAs(UnmanagedType.BStr)] string NameFile, 
            [In()] [Out(), Optional()] ref short Srv);
        
        /// <summary>
        /// TimeRecorder is a by-value short. NameFile is In and Out, so the caller's file-name
        /// string may come back replaced. Srv is optional.
        /// </summary>
        [DispId(1610809493)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void VideoCapture(
            [In()] short TimeRecorder, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string NameFile, 
            [In()] [Out(), Optional()] ref short Srv);
        
        /// <summary>
        /// Value is a by-value short, so any limit passed is confined to -32768 through 32767; Srv
        /// is optional.
        /// </summary>
        [DispId(1610809494)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetUpperLimit(
            [In()] short Value, 
            [In()] [Out(), Optional()] ref short Srv);
        
        /// <summary>
        /// Same shape as SetUpperLimit under its own DispId and slot.
        /// </summary>
        [DispId(1610809495)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetLowerLimit(
            [In()] short Value, 
            [In()] [Out(), Optional()] ref short Srv);
        
        /// <summary>
        /// Destination is a by-value int rather than a short. NameFile is by reference and Srv
        /// optional, as in VideoCapture.
        /// </summary>
        [DispId(1610809496)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void MyVideo(
            [In()] int Destination, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string NameFile, 
            [In()] [Out(), Optional()] ref short Srv);
        
        /// <summary>
        /// CPU_Address is a parameter name here, not a call to the member of that name. The int
        /// result is wider than the short that the CPU_Address member returns.
        /// </summary>
        [DispId(1610809502)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int VirtualAddress(
            [In()] short CPU_Address, 
            [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Returns a float, marshaled as a four-byte single. Process is a one-way int and Srv is by
        /// reference.
        /// </summary>
        [DispId(1610809507)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        float TaskTime(
            [In()] int Process, 
            [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Command goes in and a BSTR comes out. SysCnfAux and SysCnfPlc add an optional
        /// by-reference Value to the same pattern.
        /// </summary>
        [DispId(1610809508)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnf(
            [In(), MarshalAs(UnmanagedType.BStr)] string Command);
        
        /// <summary>
        /// Short Address by value, Ind and Srv by reference, and a BSTR result, where SV returns an
        /// int.
        /// </summary>
        [DispId(1610809521)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MSV(
            [In()] short Address, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Like MSV with optional Value and Code appended. EV, by contrast, takes a BSTR Address
        /// and returns an int.
        /// </summary>
        [DispId(1610809522)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MEV(
            [In()] short Address, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Ind is a by-value short, and Pwr is required rather than optional, so every call must
        /// supply a Pwr string variable.
        /// </summary>
        [DispId(1610809530)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ResetInput(
            [In()] short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// ValueLed goes in by value, while ValueBuzzer, Ind, Srv and Pwr are all references. Pwr
        /// carries no Optional marker.
        /// </summary>
        [DispId(1610809538)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetLedPRX(
            [In()] short ValueLed, 
            [In()] [Out()] ref short ValueBuzzer, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Num_Inp by value, then Ind, Srv and a required Pwr by reference. ResetOneInputIO in the
        /// later region inserts MasterIO, SlaveIO and IS_Slave into this layout.
        /// </summary>
        [DispId(1610809546)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ResetOneInput(
            [In()] short Num_Inp, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Value is a one-way BSTR. TimeOFF, Ind and Srv are short references, and Pwr is optional.
        /// WriteDSPBackLight has an identical layout.
        /// </summary>
        [DispId(1610809554)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void WriteDSPBuzzer(
            [In(), MarshalAs(UnmanagedType.BStr)] string Value, 
            [In()] [Out()] ref short TimeOFF, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same arguments as WriteDSPBuzzer, so one helper can drive both and differ only in which
        /// method it calls.
        /// </summary>
        [DispId(1610809555)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void WriteDSPBackLight(
            [In(), MarshalAs(UnmanagedType.BStr)] string Value, 
            [In()] [Out()] ref short TimeOFF, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// The message goes in by value, and every short after it, from Num_Line through Srv, is
        /// passed by reference in this fixed order, followed by an optional Pwr. Because eight
        /// adjacent parameters share the short type, a positional call with two of them transposed
        /// compiles and sends the wrong values; named arguments avoid that.
        /// </summary>
        [DispId(1610809556)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DSPWriteMsg(
            [In(), MarshalAs(UnmanagedType.BStr)] string Msg, 
            [In()] [Out()] ref short Num_Line, 
            [In()] [Out()] ref short LineMode, 
            [In()] [Out()] ref short BuzzMode, 
            [In()] [Out()] ref short BuzzTime, 
            [In()] [Out()] ref short LedMode, 
            [In()] [Out()] ref short LedTime, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// The first line goes in by value, lines two and three by reference. There is no Num_Line
        /// argument, and the trailing LineMode through Srv shorts keep the DSPWriteMsg order.
        /// </summary>
        [DispId(1610809557)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DSPWrite3Msg(
            [In(), MarshalAs(UnmanagedType.BStr)] string MsgL1, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string MsgL2, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string MsgL3, 
            [In()] [Out()] ref short LineMode, 
            [In()] [Out()] ref short BuzzMode, 
            [In()] [Out()] ref short BuzzTime, 
            [In()] [Out()] ref short LedMode, 
            [In()] [Out()] ref short LedTime, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Adds a fourth by-reference line to the DSPWrite3Msg layout. The trailing LineMode
        /// through Srv shorts keep the same order, so helpers can share that tail.
        /// </summary>
        [DispId(1610809558)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DSPWrite4Msg(
            [In(), MarshalAs(UnmanagedType.BStr)] string MsgL1, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string MsgL2, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string MsgL3, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string MsgL4, 
            [In()] [Out()] ref short LineMode, 
            [In()] [Out()] ref short BuzzMode, 
            [In()] [Out()] ref short BuzzTime, 
            [In()] [Out()] ref short LedMode, 
            [In()] [Out()] ref short LedTime, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// By-value Ind, by-reference Srv and an optional Pwr; nothing else returns to the caller.
        /// </summary>
        [DispId(1610809559)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ReadDisplay(
            [In()] short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Button is the one-way short. Ind and Srv return by reference, and Pwr is optional.
        /// </summary>
        [DispId(1610809567)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ResetButtonDSP(
            [In()] short Button, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Command is one-way, and Value is optional and by reference. The BSTR result comes back
        /// separately from whatever Value receives.
        /// </summary>
        [DispId(1610809584)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfAux(
            [In(), MarshalAs(UnmanagedType.BStr)] string Command, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Same signature as SysCnfAux under its own DispId.
        /// </summary>
        [DispId(1610809585)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfPlc(
            [In(), MarshalAs(UnmanagedType.BStr)] string Command, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Passes one BSTR in and returns nothing, so no data comes back to the caller.
        /// </summary>
        [DispId(1610809586)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ProcessName(
            [In(), MarshalAs(UnmanagedType.BStr)] string Name);
        
        /// <summary>
        /// WordOut is a by-reference string, not a number, and it leads the argument list ahead of
        /// Ind and Srv. Pwr is optional.
        /// </summary>
        [DispId(1610809594)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetAllOutput(
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string WordOut, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Code is a one-way int. Ind and Srv follow by reference, then optional Value and Pwr in
        /// that order.
        /// </summary>
        [DispId(1610809595)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SubCode(
            [In()] int Code, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Value is a one-way short, followed by Ind, Srv and an optional Pwr.
        /// </summary>
        [DispId(1610809596)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ReadLogCassaforte(
            [In()] short Value, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// CodeImp goes in by value. CardNum, level, the strings FlagControl, DateScad and
        /// HourScad, and Timeframes are required references. Data1 and Data2 are optional ints, and
        /// a BSTR is returned separately.
        /// </summary>
        [DispId(1610809618)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WriteCard(
            [In()] int CodeImp, 
            [In()] [Out()] ref int CardNum, 
            [In()] [Out()] ref short level, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string FlagControl, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string DateScad, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string HourScad, 
            [In()] [Out()] ref short Timeframes, 
            [In()] [Out(), Optional()] ref int Data1, 
            [In()] [Out(), Optional()] ref int Data2);
        
        /// <summary>
        /// CodeA and LivA lead, Ind, Srv and an optional Pwr follow, and the optional CodeB and
        /// LivB come last. A positional caller supplying CodeB must therefore also supply Pwr.
        /// </summary>
        [DispId(1610809627)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void WriteValidCode(
            [In()] int CodeA, 
            [In()] [Out()] ref short LivA, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr, 
            [In()] [Out(), Optional()] ref int CodeB, 
            [In()] [Out(), Optional()] ref short LivB);
        
        /// <summary>
        /// After the one-way Address come the required value1 and value2, then Ind and Srv, then
        /// the optional Code and value3 through Value8; apart from the two shorts, all are BSTRs.
        /// The lower-case value1 to value3 sit beside capitalized Value4 to Value8, which matters
        /// for C# named arguments because names are case-sensitive.
        /// </summary>
        [DispId(1610809638)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MDT(
            [In(), MarshalAs(UnmanagedType.BStr)] string Address, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string value1, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string value2, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string value3, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value4, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value5, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value6, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value7, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value8);
        
        /// <summary>
        /// Value is a one-way int here, with Ind and Srv by reference and an optional Pwr.
        /// </summary>
        [DispId(1610809647)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetOutPrx(
            [In()] int Value, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same signature as WR, MY and WL; only DispId and slot distinguish it.
        /// </summary>
        [DispId(1610809662)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool WY(
            [In(), MarshalAs(UnmanagedType.BStr)] string Address, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Takes a one-way BSTR and returns a byte, so the managed result is an unsigned value from
        /// 0 to 255.
        /// </summary>
        [DispId(1610809671)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        byte ByteDecode(
            [In(), MarshalAs(UnmanagedType.BStr)] string CodeByte);
        
        /// <summary>
        /// Value is a one-way string, followed by Ind, Srv and an optional Pwr.
        /// </summary>
        [DispId(1610809680)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void CommandScene(
            [In(), MarshalAs(UnmanagedType.BStr)] string Value, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Returns nothing, so the only data that comes back to the caller is the rewritten Srv.
        /// </summary>
        [DispId(1610809681)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ReadDimmer(
            [In()] short Ind, 
            [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Register is a one-way short. Value, Ind and Srv are references, and Pwr is optional.
        /// </summary>
        [DispId(1610809682)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void WriteDimmer(
            [In()] short Register, 
            [In()] [Out()] ref short Value, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes and returns nothing, so a failure can surface only as the exception the runtime
        /// raises for a failing HRESULT.
        /// </summary>
        [DispId(1610809691)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void StartServer();
        
        /// <summary>
        /// Same empty signature as StartServer under its own DispId and slot.
        /// </summary>
        [DispId(1610809692)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void StartWorkstation();
        
        /// <summary>
        /// myName is one-way. ISActive is a by-reference bool the object may set, and an int comes
        /// back as the return value.
        /// </summary>
        [DispId(1610809693)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int SerchApp(
            [In(), MarshalAs(UnmanagedType.BStr)] string myName, 
            [In()] [Out()] ref bool ISActive);
        
        /// <summary>
        /// lForm is marshaled as an IDispatch pointer, so the argument must be exposable through
        /// IDispatch. Because it is by reference, the caller's variable may be replaced on return.
        /// </summary>
        [DispId(1610809719)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void LockMouse(
            [In()] [Out(), MarshalAs(UnmanagedType.IDispatch)] ref object lForm);
        
        /// <summary>
        /// Takes nothing, so any link to LockMouse exists only through state held inside the COM
        /// object.
        /// </summary>
        [DispId(1610809720)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void UnlockMouse();
        
        /// <summary>
        /// The parameter named Flag is a short, not the Flag type returned elsewhere in this
        /// interface. Srv and the optional Value are references, and a bool is returned.
        /// </summary>
        [DispId(1610809737)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool Ext_Process_Flag(
            [In()] short Flag, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// One-way Value string, then Ind, Srv and an optional Pwr.
        /// </summary>
        [DispId(1610809746)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void WriteEnabledCnfDSP(
            [In(), MarshalAs(UnmanagedType.BStr)] string Value, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Code here is a required one-way BSTR, unlike the optional by-reference Code of the read
        /// members. Ind, Srv and an optional Pwr follow.
        /// </summary>
        [DispId(1610809747)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void WriteDSPSetting(
            [In(), MarshalAs(UnmanagedType.BStr)] string Code, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Cmd is one-way. Id sits where Ind sits in other members, and Srv and an optional Value
        /// are references.
        /// </summary>
        [DispId(1610809756)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void MultimediaPlayer(
            [In(), MarshalAs(UnmanagedType.BStr)] string Cmd, 
            [In()] [Out()] ref short Id, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// key goes in by value, followed by four required by-reference strings. name1, name2,
        /// nameValue and Value can all be rewritten, and a BSTR is also returned.
        /// </summary>
        [DispId(1610809758)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IntSyswin(
            [In()] short key, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string name1, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string name2, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string nameValue, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Ind by value, Srv by reference and a BSTR result. CounterIn2 and CounterIn3 repeat this
        /// exactly.
        /// </summary>
        [DispId(1610809768)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn1(
            [In()] short Ind, 
            [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Identical to CounterIn1 except for DispId and slot.
        /// </summary>
        [DispId(1610809769)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn2(
            [In()] short Ind, 
            [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Identical to CounterIn1 and CounterIn2. The three must keep this order so that vtable
        /// calls reach the intended member.
        /// </summary>
        [DispId(1610809770)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn3(
            [In()] short Ind, 
            [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Returns nothing; only Srv comes back to the caller.
        /// </summary>
        [DispId(1610809771)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ReadCounter(
            [In()] short Ind, 
            [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// No arguments; the returned BSTR arrives as a managed string.
        /// </summary>
        [DispId(1610809772)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ObjVersion();

        #endregion
        #region “ HP Protocol ”
        
        /// <summary>
        /// Like DT, but with NumReg before Ind and without ShortDt. Value declares an empty-string
        /// default that is sent when it is omitted, while Code is optional with no declared
        /// default.
        /// </summary>
        [DispId(1610809787)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int DTHP(
            [In(), MarshalAs(UnmanagedType.BStr)] string Address, 
            [In()] [Out()] ref short NumReg, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Value, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Returns a Flag value. The short Address goes in by value, and Ind and Srv are by
        /// reference.
        /// </summary>
        [DispId(1610809788)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        Flag HP_ReadIO(
            [In()] short Address, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Registry is one-way. Root, key, Section and nameValue are required references, and Value
        /// is optional with a default of "*", so omitting it sends a single asterisk.
        /// </summary>
        [DispId(1610809798)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string XML(
            [In(), MarshalAs(UnmanagedType.BStr)] string Registry, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string Root, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string key, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string Section, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string nameValue, 
            [In()] [Out(), Optional(), DefaultParameterValue("*"), MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Buffer is a one-way int, Ind and Srv are references, and the result is a float.
        /// </summary>
        [DispId(1610809817)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        float BufferCount(
            [In()] int Buffer, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Pause uses a C# default value, so a call with no argument sends 10 and CallFilter(50)
        /// sends 50. It is the only member here whose default is written in C# syntax rather than
        /// through attributes.
        /// </summary>
        [DispId(1610809819)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void CallFilter(
            [In()] int Pause = 10);
        
        /// <summary>
        /// Index is a one-way short, separate from the by-reference Ind that follows. Srv is by
        /// reference, and Pwr is optional.
        /// </summary>
        [DispId(1610809830)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ReadDaikinMode(
            [In()] short Index, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Command is a one-way int. Value is a required by-reference string that can carry data
        /// back, followed by Ind and Srv.
        /// </summary>
        [DispId(1610809841)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void HP_ReadConfiguration(
            [In()] int Command, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string Value, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Same arguments as the read counterpart above plus a required Pwr at the end, so every
        /// call must supply a Pwr variable.
        /// </summary>
        [DispId(1610809842)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void HP_WriteConfiguration(
            [In()] int Command, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string Value, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// DayWeek goes in by value, and Master, Node, Ind and Srv are by reference.
        /// </summary>
        [DispId(1610809843)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void HP_ReadChrono(
            [In()] short DayWeek, 
            [In()] [Out()] ref short Master, 
            [In()] [Out()] ref short Node, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Master goes in by value, followed by thirteen by-reference shorts (Node, Group, Hour1
        /// through Hour8, DayWeek, Ind and Srv) and a required Pwr. Because so many adjacent
        /// parameters share the short type, a positional call with two transposed compiles and
        /// sends the wrong values; named arguments avoid that.
        /// </summary>
        [DispId(1610809844)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void HP_WriteChrono(
            [In()] short Master, 
            [In()] [Out()] ref short Node, 
            [In()] [Out()] ref short Group, 
            [In()] [Out()] ref short Hour1, 
            [In()] [Out()] ref short Hour2, 
            [In()] [Out()] ref short Hour3, 
            [In()] [Out()] ref short Hour4, 
            [In()] [Out()] ref short Hour5, 
            [In()] [Out()] ref short Hour6, 
            [In()] [Out()] ref short Hour7, 
            [In()] [Out()] ref short Hour8, 
            [In()] [Out()] ref short DayWeek, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Extends ResetOneInput with MasterIO, SlaveIO and the by-reference bool IS_Slave, placed
        /// between Num_Inp and Ind. Pwr is required.
        /// </summary>
        [DispId(1610809845)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ResetOneInputIO(
            [In()] short Num_Inp, 
            [In()] [Out()] ref short MasterIO, 
            [In()] [Out()] ref short SlaveIO, 
            [In()] [Out()] ref bool IS_Slave, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Mode is a one-way byte. Channel, Value, Delay1, Delay2, Ind and Srv are by-reference
        /// shorts, Attended is an optional bool, and Pwr takes its declared empty-string default
        /// when omitted.
        /// </summary>
        [DispId(1610809856)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DMX_SetValue(
            [In()] byte Mode, 
            [In()] [Out()] ref short Channel, 
            [In()] [Out()] ref short Value, 
            [In()] [Out()] ref short Delay1, 
            [In()] [Out()] ref short Delay2, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional()] ref bool Attended, 
            [In()] [Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Mode byte by value, then Channel, Ind and Srv by reference. DMX_ReadDefaultValue has
        /// exactly this signature.
        /// </summary>
        [DispId(1610809857)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DMX_ReadValue(
            [In()] byte Mode, 
            [In()] [Out()] ref short Channel, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Same arguments as DMX_ReadValue under its own DispId and slot.
        /// </summary>
        [DispId(1610809858)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DMX_ReadDefaultValue(
            [In()] byte Mode, 
            [In()] [Out()] ref short Channel, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Value here is a byte, holding only 0 to 255, whereas DMX_SetValue takes Value as a
        /// short. A caller reusing one variable for both must convert it.
        /// </summary>
        [DispId(1610809859)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DMX_WriteDefaultValue(
            [In()] byte Mode, 
            [In()] [Out()] ref short Channel, 
            [In()] [Out()] ref byte Value, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// By-value Ind, by-reference Srv and an optional Pwr with an empty-string default.
        /// </summary>
        [DispId(1610809860)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DMX_Reset(
            [In()] short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// XC_Code is a one-way int. Data is a required by-reference string, Ind is an int here
        /// rather than a short, and Pwr takes its default when omitted.
        /// </summary>
        [DispId(1610809871)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void WriteValue(
            [In()] int XC_Code, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string Data, 
            [In()] [Out()] ref int Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same signature as WriteValue, so in both calls Data can carry a string in either
        /// direction.
        /// </summary>
        [DispId(1610809872)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ReadValue(
            [In()] int XC_Code, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string Data, 
            [In()] [Out()] ref int Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Takes an int by value and returns a Flag value, the same result type as the read member
        /// at the start of this region.
        /// </summary>
        [DispId(1610809873)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        Flag WordDecode(
            [In()] int WordValue);
        
        /// <summary>
        /// Similar to Enabled_Card, but keyed by an NPhone string and with an extra optional Master
        /// that defaults to 5 when omitted. Pwr comes last.
        /// </summary>
        [DispId(1610809884)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Enabled_Phone(
            [In(), MarshalAs(UnmanagedType.BStr)] string NPhone, 
            [In()] [Out()] ref short Activity, 
            [In()] [Out()] ref int VAddress, 
            [In()] [Out()] ref short Svr, 
            [In()] [Out(), Optional(), DefaultParameterValue(((short)(5)))] ref short Master, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind is a one-way int. Pwr defaults to an empty string, and MasterHP is an optional bool
        /// here, while the phone members below take MasterHP as a short.
        /// </summary>
        [DispId(1610809885)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DeleteGsmLog(
            [In()] int Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr, 
            [In()] [Out(), Optional()] ref bool MasterHP);
        
        /// <summary>
        /// Adds an optional NumLog to the DeleteGsmLog arguments, with a declared default of 65535,
        /// so ReadGsmLog(ind, ref srv) passes NumLog as 65535.
        /// </summary>
        [DispId(1610809886)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ReadGsmLog(
            [In()] int Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr, 
            [In()] [Out(), Optional()] ref bool MasterHP, 
            [In()] [Out(), Optional(), DefaultParameterValue(65535)] ref int NumLog);
        
        /// <summary>
        /// NPhone is one-way, Ind is an int reference, and MasterHP is an optional short defaulting
        /// to 0.
        /// </summary>
        [DispId(1610809887)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void CheckPhone(
            [In(), MarshalAs(UnmanagedType.BStr)] string NPhone, 
            [In()] [Out()] ref int Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), DefaultParameterValue(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// Same MasterHP default of 0 as CheckPhone, but Ind is a one-way int here.
        /// </summary>
        [DispId(1610809888)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ReadPhone(
            [In()] int Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), DefaultParameterValue(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// Identical in shape to ReadPhone, including the MasterHP default of 0.
        /// </summary>
        [DispId(1610809889)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DeleteAllPhone(
            [In()] int Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), DefaultParameterValue(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// NameFile is required. MyMonth is an optional byte, and MyYear and RootData are optional
        /// strings, all three by reference.
        /// </summary>
        [DispId(1610809890)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Log_Show(
            [In(), MarshalAs(UnmanagedType.BStr)] string NameFile, 
            [In()] [Out(), Optional()] ref byte MyMonth, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string MyYear, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string RootData);
        
        /// <summary>
        /// Like Send_SMS, but with an Ind reference inserted between Msg and Srv. Pwr is required.
        /// </summary>
        [DispId(1610809898)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Send_SMS_HP(
            [In(), MarshalAs(UnmanagedType.BStr)] string PhoneNumber, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string Msg, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Int in, int out, with no by-reference arguments, so the call cannot change any caller
        /// variable.
        /// </summary>
        [DispId(1610809909)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int WordToInteger(
            [In()] int Valore);
        
        /// <summary>
        /// Same by-value int signature as WordToInteger under its own DispId.
        /// </summary>
        [DispId(1610809910)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int IntegertoWord(
            [In()] int Value);
        
        /// <summary>
        /// Inserts a TimeFrame reference after Activity into the Enabled_Phone layout. Master still
        /// defaults to 5 when omitted.
        /// </summary>
        [DispId(1610809921)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Enabled_PhonePass(
            [In(), MarshalAs(UnmanagedType.BStr)] string NPhone, 
            [In()] [Out()] ref short Activity, 
            [In()] [Out()] ref short TimeFrame, 
            [In()] [Out()] ref int VAddress, 
            [In()] [Out()] ref short Svr, 
            [In()] [Out(), Optional(), DefaultParameterValue(((short)(5)))] ref short Master, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// NBand by value, Ind as an int reference, Srv, and an optional Pwr defaulting to an empty
        /// string.
        /// </summary>
        [DispId(1610809932)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Read_Band(
            [In()] short NBand, 
            [In()] [Out()] ref int Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same layout as Set_Fasce: a by-value short, two required by-reference strings, Address,
        /// Svr and an optional Pwr.
        /// </summary>
        [DispId(1610809933)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Set_Band(
            [In()] short NBand, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string StartHour, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string StopHour, 
            [In()] [Out()] ref short Address, 
            [In()] [Out()] ref short Svr, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master goes in by value. Line, Ballast, Value, Ind and Srv are by reference, and Pwr
        /// takes its default when omitted. DALI_OnOff_Group puts Group in Ballast's position.
        /// </summary>
        [DispId(1610809944)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DALI_OnOff_Ballast(
            [In()] short Master, 
            [In()] [Out()] ref short Line, 
            [In()] [Out()] ref short Ballast, 
            [In()] [Out()] ref short Value, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Same layout as DALI_OnOff_Ballast, with Group as the third argument.
        /// </summary>
        [DispId(1610809945)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DALI_OnOff_Group(
            [In()] short Master, 
            [In()] [Out()] ref short Line, 
            [In()] [Out()] ref short Group, 
            [In()] [Out()] ref short Value, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// level and Fade are bytes, each limited to 0 through 255, and sit between Ballast and
        /// Ind.
        /// </summary>
        [DispId(1610809946)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DALI_Dimmer_Ballast(
            [In()] short Master, 
            [In()] [Out()] ref short Line, 
            [In()] [Out()] ref short Ballast, 
            [In()] [Out()] ref byte level, 
            [In()] [Out()] ref byte Fade, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Byte level and Fade as in the ballast variant, with Group in place of Ballast.
        /// </summary>
        [DispId(1610809947)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DALI_Dimmer_Group(
            [In()] short Master, 
            [In()] [Out()] ref short Line, 
            [In()] [Out()] ref short Group, 
            [In()] [Out()] ref byte level, 
            [In()] [Out()] ref byte Fade, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// SceneL1 and SceneL2 are System.Array references, which the runtime marshals as
        /// SAFEARRAYs. The object may hand back different arrays in either one.
        /// </summary>
        [DispId(1610809948)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void DALI_Go_To_Scene(
            [In()] short Master, 
            [In()] [Out()] ref System.Array SceneL1, 
            [In()] [Out()] ref System.Array SceneL2, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Ind by value and Srv by reference; nothing else is returned through the call itself.
        /// </summary>
        [DispId(1610809949)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void HP_ReadStatusDALI(
            [In()] short Ind, 
            [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Every argument is by reference: Master, Node, the PacWrite flag, Cmd as an int and
        /// subCmd as a string. A BSTR is returned.
        /// </summary>
        [DispId(1610809968)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FillPacket(
            [In()] [Out()] ref short Master, 
            [In()] [Out()] ref short Node, 
            [In()] [Out()] ref bool PacWrite, 
            [In()] [Out()] ref int Cmd, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string subCmd);
        
        /// <summary>
        /// Value is an int reference here, with Zone before it and Pwr defaulting at the end.
        /// </summary>
        [DispId(1610809979)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Set_Digital_AV(
            [In()] short Master, 
            [In()] [Out()] ref short Zone, 
            [In()] [Out()] ref int Value, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master by value, with Zone, Ind and Srv by reference; there is no Pwr argument.
        /// </summary>
        [DispId(1610809980)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Read_Digital_AV(
            [In()] short Master, 
            [In()] [Out()] ref short Zone, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Inserts a Command short between Zone and Value compared with Set_Digital_AV; Pwr still
        /// defaults.
        /// </summary>
        [DispId(1610809981)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Set_Analog_AV(
            [In()] short Master, 
            [In()] [Out()] ref short Zone, 
            [In()] [Out()] ref short Command, 
            [In()] [Out()] ref int Value, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Includes Command but has no Value or Pwr; Zone, Command, Ind and Srv are by reference.
        /// </summary>
        [DispId(1610809982)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Read_Analog_AV(
            [In()] short Master, 
            [In()] [Out()] ref short Zone, 
            [In()] [Out()] ref short Command, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// A Scenery short reference follows Master, and Pwr takes its default when omitted.
        /// </summary>
        [DispId(1610809983)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Set_Scenery_AV(
            [In()] short Master, 
            [In()] [Out()] ref short Scenery, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// IR_Command is passed as a System.Array, marshaled as a SAFEARRAY, and may come back
        /// replaced.
        /// </summary>
        [DispId(1610809984)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void IR_Command_AV(
            [In()] short Master, 
            [In()] [Out()] ref System.Array IR_Command, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master by value, then Ind, Srv and a defaulted Pwr.
        /// </summary>
        [DispId(1610809995)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Reset_AV(
            [In()] short Master, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Extends VirtualAddress with Master and Node references before Srv, and still returns an
        /// int.
        /// </summary>
        [DispId(1610810011)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int VirtualCpu_Address(
            [In()] short CPU_Address, 
            [In()] [Out()] ref short Master, 
            [In()] [Out()] ref short Node, 
            [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Value is by value and optional with an empty-string default, so StandbySvr() is a valid
        /// call. Code is an optional reference.
        /// </summary>
        [DispId(1610810014)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool StandbySvr(
            [In(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string Value, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// By-value Ind and by-reference Srv, with no result.
        /// </summary>
        [DispId(1610810025)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Status(
            [In()] short Ind, 
            [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Register is an int, Bit a byte reference and Value a bool reference. Ind, Srv and an
        /// optional Code follow, and an int is returned.
        /// </summary>
        [DispId(1610810041)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int WriteBit(
            [In()] int Register, 
            [In()] [Out()] ref byte Bit, 
            [In()] [Out()] ref bool Value, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Cmd is a short here, while FillPacket takes Cmd as an int. subCmd and SendWrite are
        /// references, and Pwr is optional.
        /// </summary>
        [DispId(1610810055)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SendFillPacked(
            [In()] short Master, 
            [In()] [Out()] ref short Node, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out()] ref short Cmd, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string subCmd, 
            [In()] [Out()] ref bool SendWrite, 
            [In()] [Out(), Optional(), DefaultParameterValue("pippo"), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master by value, Node, Ind and Srv by reference, and an optional Pwr with an
        /// empty-string default.
        /// </summary>
        [DispId(1610810066)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SendEnabled(
            [In()] short Master, 
            [In()] [Out()] ref short Node, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Address is one-way, Subject and Msg are required references, and Srv comes next. An
        /// optional Attachment defaulting to an empty string is followed by an optional Pwr, so a
        /// positional caller wanting Pwr must pass Attachment too.
        /// </summary>
        [DispId(1610810084)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Service_Email(
            [In(), MarshalAs(UnmanagedType.BStr)] string Address, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string Subject, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string Msg, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Attachment, 
            [In()] [Out(), Optional(), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Master by value, then NBand, Ind and Srv by reference. Unlike Read_Band, Ind is a short
        /// here.
        /// </summary>
        [DispId(1610810095)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Read_BandPhonePass(
            [In()] short Master, 
            [In()] [Out()] ref short NBand, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Splits the times into StartHour, StartMinute, StopHour and StopMinute strings, where
        /// Set_Band takes only StartHour and StopHour. Ind and Srv follow, and Pwr defaults.
        /// </summary>
        [DispId(1610810096)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Set_BandPhonePass(
            [In()] short Master, 
            [In()] [Out()] ref short NBand, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string StartHour, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string StartMinute, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string StopHour, 
            [In()] [Out(), MarshalAs(UnmanagedType.BStr)] ref string StopMinute, 
            [In()] [Out()] ref short Ind, 
            [In()] [Out()] ref short Srv, 
            [In()] [Out(), Optional(), DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        #endregion
    }

#pragma warning restore 1591
}
