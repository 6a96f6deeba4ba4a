/*
 * Declares _XComm, the COM automation interface through which managed code calls an external
 * server object. Every member is an InternalCall stub with no managed body, so the runtime
 * marshals each call, with strings as BSTRs, and the COM server does the work. Most parameters
 * after the first are ref with In and Out, so the server may write back into the caller's
 * variables, and callers must pass variables they are prepared to see changed. C# lets callers
 * omit ref arguments on a ComImport interface; an omitted parameter with DefaultParameterValue,
 * such as Master in Enabled_Phone, is then sent as that value, here 5.
 */
#pragma warning disable 1591

namespace Drive_Xcomm
{
    using System;

    using System.Runtime.CompilerServices;

    using System.Runtime.InteropServices;

    using System.Runtime.InteropServices.ComTypes;



    using System.Security;
    
    /// <summary>
    /// With FDual and ComImport, early-bound calls go through vtable slots taken in declaration
    /// order after IDispatch's seven methods, while late-bound callers use the DispId values.
    /// Inserting, removing or reordering a member shifts every later slot and sends early-bound
    /// calls to the wrong server method. The Guid must equal the server's interface id, or the cast
    /// from the COM object fails. FHidden and FNonExtensible mark the interface as hidden and
    /// closed to members added at run time. The &amp;H numbers in the comments are the DispIds
    /// written in Visual Basic hex form.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [Guid("8BE7E2DF-DC7F-4E98-BA24-097A57BDEDA2")]
    [ComImport()]
    public interface _XComm
    {
        /// <summary>
        /// The getter and setter share one DispId and take the first two vtable slots, getter
        /// first. XCommClass.DisabledServer repeats the same id, so both declarations must change
        /// together. The In on the setter's value means the new bool is only sent to the server and
        /// never read back.
        /// </summary>
        [DispId(1745027072)]
        bool DisabledServer { [DispId(1745027072)] [MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1745027072)] [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }


        // Original DispId: &H60030006

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030006)]
        void Enabled_Card(
            [In()] int NCard,
            [In()] [Out()] ref short Activity,
            [In()] [Out()] ref int VAddress,
            [In()] [Out()] ref short Svr,
            [Optional()] [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Pwr,
            [Optional()] [In(), Out()] ref short Delay);


        // Original DispId: &H60030007

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030007)]
        void ReadCard(
            [In()] int VAddress,
            [In()] [Out()] ref short Svr,
            [Optional()] [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Pwr);


        // Original DispId: &H60030008

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030008)]
        bool ConnectSRV();


        // Original DispId: &H60030009

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030009)]
        bool ConnectWS();


        // Original DispId: &H6003000F

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003000F)]
        void Send_SMS(
            [MarshalAs(UnmanagedType.BStr)] [In()] string PhoneNumber,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Msg,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Pwr);


        // Original DispId: &H60030010

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030010)]
        void Send_E_Mail(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Address,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Msg,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Pwr);


        // Original DispId: &H60030011

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030011)]
        void Send_Fax(
            [MarshalAs(UnmanagedType.BStr)] [In()] string FaxNumber,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Msg,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Pwr);


        // Original DispId: &H60030017

        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030017)]
        object LocalVoice(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Msg,
            [Optional()] [In(), Out()] ref short Voice);


        // Original DispId: &H60030018

        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030018)]
        object VoiceOnTheNet(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Msg,
            [Optional()] [In(), Out()] ref short Voice);


        // Original DispId: &H6003001F

        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003001F)]
        object WriteSocket(
            [MarshalAs(UnmanagedType.BStr)] [In()] string IP,
            [In()] [Out()] ref int Port,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Msg,
            [Optional()] [In(), Out()] ref short Srv);


        // Original DispId: &H60030026

        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030026)]
        string SendPassword([MarshalAs(UnmanagedType.BStr)] [In()] string Pass);


        // Original DispId: &H6003002D

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003002D)]
        void ReadNumTransAux(
            [In()] short VAddress,
            [In()] [Out()] ref short Srv);


        // Original DispId: &H6003002E

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003002E)]
        void ReadLogCard(
            [In()] int VAddress,
            [In()] [Out()] ref int Srv);


        // Original DispId: &H6003002F

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003002F)]
        void DeleteAllMemoryAux(
            [In()] int VAddress,
            [In()] [Out()] ref int Srv,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Pwr);


        // Original DispId: &H60030037

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030037)]
        short MaxSrv();


        // Original DispId: &H60030038

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030038)]
        short MaxPlc();


        // Original DispId: &H60030039

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030039)]
        int PlcType(
            [In()] short Ind,
            [In()] [Out()] ref short Srv);


        // Original DispId: &H6003003A

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003003A)]
        int DT(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Address,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [Optional()] [In(), Out()] ref bool ShortDt,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Value,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Code);


        // Original DispId: &H6003003B

        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003003B)]
        string WK0(
            [In()] short Address,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Value,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Code);


        // Original DispId: &H6003003E

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003003E)]
        bool PLC_IN(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Address,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv);


        // Original DispId: &H6003003F

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003003F)]
        bool PLC_OUT(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Address,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv);


        // Original DispId: &H60030042

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030042)]
        bool WR(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Address,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Value,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Code);


        // Original DispId: &H60030043

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030043)]
        int SV(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Address,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Value,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Code);


        // Original DispId: &H60030044

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030044)]
        int EV(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Address,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv);


        // Original DispId: &H60030045

        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030045)]
        string WK1(
            [In()] short Address,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Value,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Code);


        // Original DispId: &H60030046

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030046)]
        bool MX(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Address,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv);


        // Original DispId: &H60030047

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030047)]
        bool MY(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Address,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Value,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Code);


        // Original DispId: &H60030048

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030048)]
        bool IH(
            [In()] short Address,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv);


        // Original DispId: &H60030049

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030049)]
        bool OH(
            [In()] short Address,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Value,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Code);


        // Original DispId: &H6003004C

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003004C)]
        bool WL(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Address,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Value,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Code);


        // Original DispId: &H6003004D

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003004D)]
        int LDT(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Address,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [Optional()] [In(), Out()] ref bool ShortDt,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Value,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Code);


        // Original DispId: &H6003004E

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003004E)]
        bool K0(
            [In()] short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Value,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Code);


        // Original DispId: &H6003004F

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003004F)]
        bool K1(
            [In()] short Ind,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Value,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Code);


        // Original DispId: &H6003005F

        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003005F)]
        string DataPoint(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Point,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Value,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Code);


        // Original DispId: &H6003006F

        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003006F)]
        string Send_Log([MarshalAs(UnmanagedType.BStr)] [In()] string Msg);


        // Original DispId: &H60030077

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030077)]
        short MaxEny();


        // Original DispId: &H60030080

        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030080)]
        string EnergyData(
            [In()] short Ind,
            [In()] [Out()] ref short Srv);


        // Original DispId: &H60030081

        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030081)]
        string AuxEnergy(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Value,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Code);


        // Original DispId: &H60030082

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030082)]
        short CPU_Address(
            [In()] short Address,
            [In()] [Out()] ref short Srv);


        // Original DispId: &H6003008A

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003008A)]
        short Local_card(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Num_card,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string level,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Data,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Ora,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string XData1,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string XData2);


        // Original DispId: &H6003008B

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003008B)]
        void Set_Fasce(
            [In()] short Num_Fascia,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Inizio,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Fine,
            [In()] [Out()] ref short Address,
            [In()] [Out()] ref short Svr,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Pwr);


        // Original DispId: &H60030093

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030093)]
        void Busy(
            [In()] int Code,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Data);


        // Original DispId: &H60030094

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030094)]
        void FrameCapture(
            [MarshalAs(UnmanagedType.BStr)] [In()] string NameFile,
            [Optional()] [In(), Out()] ref short Srv);


        // Original DispId: &H60030095

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030095)]
        void VideoCapture(
            [In()] short TimeRecorder,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string NameFile,
            [Optional()] [In(), Out()] ref short Srv);


        // Original DispId: &H60030096

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030096)]
        void SetUpperLimit(
            [In()] short Value,
            [Optional()] [In(), Out()] ref short Srv);


        // Original DispId: &H60030097

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030097)]
        void SetLowerLimit(
            [In()] short Value,
            [Optional()] [In(), Out()] ref short Srv);


        // Original DispId: &H60030098

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030098)]
        void MyVideo(
            [In()] int Destination,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string NameFile,
            [Optional()] [In(), Out()] ref short Srv);


        // Original DispId: &H6003009E

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003009E)]
        int VirtualAddress(
            [In()] short CPU_Address,
            [In()] [Out()] ref short Srv);


        // Original DispId: &H600300A3

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300A3)]
        float TaskTime(
            [In()] int Process,
            [In()] [Out()] ref short Srv);


        // Original DispId: &H600300A4

        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300A4)]
        string SysCnf([MarshalAs(UnmanagedType.BStr)] [In()] string Command);


        // Original DispId: &H600300B1

        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300B1)]
        string MSV(
            [In()] short Address,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv);


        // Original DispId: &H600300B2

        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300B2)]
        string MEV(
            [In()] short Address,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Value,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Code);


        // Original DispId: &H600300BA

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300BA)]
        void ResetInput(
            [In()] short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Pwr);


        // Original DispId: &H600300C2

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300C2)]
        void SetLedPRX(
            [In()] short ValueLed,
            [In()] [Out()] ref short ValueBuzzer,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Pwr);


        // Original DispId: &H600300CA

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300CA)]
        void ResetOneInput(
            [In()] short Num_Inp,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Pwr);


        // Original DispId: &H600300D2

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300D2)]
        void WriteDSPBuzzer(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Value,
            [In()] [Out()] ref short TimeOFF,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Pwr);


        // Original DispId: &H600300D3

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300D3)]
        void WriteDSPBackLight(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Value,
            [In()] [Out()] ref short TimeOFF,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Pwr);


        // Original DispId: &H600300D4

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300D4)]
        void DSPWriteMsg(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Msg,
            [In()] [Out()] ref short Num_Line,
            [In()] [Out()] ref short LineMode,
            [In()] [Out()] ref short BuzzMode,
            [In()] [Out()] ref short BuzzTime,
            [In()] [Out()] ref short LedMode,
            [In()] [Out()] ref short LedTime,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Pwr);


        // Original DispId: &H600300D5

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300D5)]
        void DSPWrite3Msg(
            [MarshalAs(UnmanagedType.BStr)] [In()] string MsgL1,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string MsgL2,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string MsgL3,
            [In()] [Out()] ref short LineMode,
            [In()] [Out()] ref short BuzzMode,
            [In()] [Out()] ref short BuzzTime,
            [In()] [Out()] ref short LedMode,
            [In()] [Out()] ref short LedTime,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Pwr);


        // Original DispId: &H600300D6

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300D6)]
        void DSPWrite4Msg(
            [MarshalAs(UnmanagedType.BStr)] [In()] string MsgL1,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string MsgL2,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string MsgL3,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string MsgL4,
            [In()] [Out()] ref short LineMode,
            [In()] [Out()] ref short BuzzMode,
            [In()] [Out()] ref short BuzzTime,
            [In()] [Out()] ref short LedMode,
            [In()] [Out()] ref short LedTime,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Pwr);


        // Original DispId: &H600300D7

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300D7)]
        void ReadDisplay(
            [In()] short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Pwr);


        // Original DispId: &H600300DF

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300DF)]
        void ResetButtonDSP(
            [In()] short Button,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Pwr);


        // Original DispId: &H600300F0

        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300F0)]
        string SysCnfAux(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Command,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Value);


        // Original DispId: &H600300F1

        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300F1)]
        string SysCnfPlc(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Command,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Value);


        // Original DispId: &H600300F2

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300F2)]
        void ProcessName([MarshalAs(UnmanagedType.BStr)] [In()] string Name);


        // Original DispId: &H600300FA

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300FA)]
        void SetAllOutput(
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string WordOut,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Pwr);


        // Original DispId: &H600300FB

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300FB)]
        void SubCode(
            [In()] int Code,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Value,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Pwr);


        // Original DispId: &H600300FC

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300FC)]
        void ReadLogCassaforte(
            [In()] short Value,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Pwr);


        // Original DispId: &H60030112

        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030112)]
        string WriteCard(
            [In()] int CodeImp,
            [In()] [Out()] ref int CardNum,
            [In()] [Out()] ref short level,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string FlagControl,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string DateScad,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string HourScad,
            [In()] [Out()] ref short Timeframes,
            [Optional()] [In(), Out()] ref int Data1,
            [Optional()] [In(), Out()] ref int Data2);


        // Original DispId: &H6003011B

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003011B)]
        void WriteValidCode(
            [In()] int CodeA,
            [In()] [Out()] ref short LivA,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Pwr,
            [Optional()] [In(), Out()] ref int CodeB,
            [Optional()] [In(), Out()] ref short LivB);


        // Original DispId: &H60030126

        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030126)]
        string MDT(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Address,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string value1,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string value2,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Code,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string value3,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Value4,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Value5,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Value6,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Value7,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Value8);


        // Original DispId: &H6003012F

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003012F)]
        void SetOutPrx(
            [In()] int Value,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Pwr);


        // Original DispId: &H6003013E

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003013E)]
        bool WY(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Address,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Value,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Code);


        // Original DispId: &H60030147

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030147)]
        byte ByteDecode([MarshalAs(UnmanagedType.BStr)] [In()] string CodeByte);


        // Original DispId: &H60030150

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030150)]
        void CommandScene(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Value,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Pwr);


        // Original DispId: &H60030151

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030151)]
        void ReadDimmer(
            [In()] short Ind,
            [In()] [Out()] ref short Srv);


        // Original DispId: &H60030152

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030152)]
        void WriteDimmer(
            [In()] short Register,
            [In()] [Out()] ref short Value,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Pwr);


        // Original DispId: &H6003015B

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003015B)]
        void StartServer();


        // Original DispId: &H6003015C

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003015C)]
        void StartWorkstation();


        // Original DispId: &H6003015D

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003015D)]
        int SerchApp(
            [MarshalAs(UnmanagedType.BStr)] [In()] string myName,
            [In()] [Out()] ref bool ISActive);


        // Original DispId: &H60030177

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030177)]
        void LockMouse([In(), Out(), MarshalAs(UnmanagedType.IDispatch)] ref object lForm);


        // Original DispId: &H60030178

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030178)]
        void UnlockMouse();


        // Original DispId: &H60030189

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030189)]
        bool Ext_Process_Flag(
            [In()] short Flag,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Value);


        // Original DispId: &H60030192

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030192)]
        void WriteEnabledCnfDSP(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Value,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Pwr);


        // Original DispId: &H60030193

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030193)]
        void WriteDSPSetting(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Code,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Pwr);


        // Original DispId: &H6003019C

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003019C)]
        void MultimediaPlayer(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Cmd,
            [In()] [Out()] ref short Id,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Value);


        // Original DispId: &H6003019E

        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003019E)]
        string IntSyswin(
            [In()] short key,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string name1,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string name2,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string nameValue,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Value);


        // Original DispId: &H600301A8

        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600301A8)]
        string CounterIn1(
            [In()] short Ind,
            [In()] [Out()] ref short Srv);


        // Original DispId: &H600301A9

        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600301A9)]
        string CounterIn2(
            [In()] short Ind,
            [In()] [Out()] ref short Srv);


        // Original DispId: &H600301AA

        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600301AA)]
        string CounterIn3(
            [In()] short Ind,
            [In()] [Out()] ref short Srv);


        // Original DispId: &H600301AB

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600301AB)]
        void ReadCounter(
            [In()] short Ind,
            [In()] [Out()] ref short Srv);


        // Original DispId: &H600301AC

        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600301AC)]
        string ObjVersion();


        // Original DispId: &H600301BB

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600301BB)]
        int DTHP(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Address,
            [In()] [Out()] ref short NumReg,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Value,
            [Optional()] [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Code);


        // Original DispId: &H600301BC

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600301BC)]
        Flag HP_ReadIO(
            [In()] short Address,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv);


        // Original DispId: &H600301C6

        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600301C6)]
        string XML(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Registry,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Root,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string key,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Section,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string nameValue,
            [Optional()] [DefaultParameterValue("*")] [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Value);


        // Original DispId: &H600301D9

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600301D9)]
        float BufferCount(
            [In()] int Buffer,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv);


        // Original DispId: &H600301DB

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600301DB)]
        void CallFilter([Optional()] [DefaultParameterValue(10)] [In()] int Pause);


        // Original DispId: &H600301E6

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600301E6)]
        void ReadDaikinMode(
            [In()] short Index,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Pwr);


        // Original DispId: &H600301F1

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600301F1)]
        void HP_ReadConfiguration(
            [In()] int Command,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Value,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv);


        // Original DispId: &H600301F2

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600301F2)]
        void HP_WriteConfiguration(
            [In()] int Command,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Value,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Pwr);


        // Original DispId: &H600301F3

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600301F3)]
        void HP_ReadChrono(
            [In()] short DayWeek,
            [In()] [Out()] ref short Master,
            [In()] [Out()] ref short Node,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv);


        // Original DispId: &H600301F4

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600301F4)]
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
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Pwr);


        // Original DispId: &H600301F5

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600301F5)]
        void ResetOneInputIO(
            [In()] short Num_Inp,
            [In()] [Out()] ref short MasterIO,
            [In()] [Out()] ref short SlaveIO,
            [In()] [Out()] ref bool IS_Slave,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Pwr);


        // Original DispId: &H60030200

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030200)]
        void DMX_SetValue(
            [In()] byte Mode,
            [In()] [Out()] ref short Channel,
            [In()] [Out()] ref short Value,
            [In()] [Out()] ref short Delay1,
            [In()] [Out()] ref short Delay2,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [Optional()] [In(), Out()] ref bool Attended,
            [Optional()] [DefaultParameterValue("")] [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);


        // Original DispId: &H60030201

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030201)]
        void DMX_ReadValue(
            [In()] byte Mode,
            [In()] [Out()] ref short Channel,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv);


        // Original DispId: &H60030202

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030202)]
        void DMX_ReadDefaultValue(
            [In()] byte Mode,
            [In()] [Out()] ref short Channel,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv);


        // Original DispId: &H60030203

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030203)]
        void DMX_WriteDefaultValue(
            [In()] byte Mode,
            [In()] [Out()] ref short Channel,
            [In()] [Out()] ref byte Value,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [Optional()] [DefaultParameterValue("")] [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);


        // Original DispId: &H60030204

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030204)]
        void DMX_Reset(
            [In()] short Ind,
            [In()] [Out()] ref short Srv,
            [Optional()] [DefaultParameterValue("")] [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);


        // Original DispId: &H6003020F

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003020F)]
        void WriteValue(
            [In()] int XC_Code,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Data,
            [In()] [Out()] ref int Ind,
            [In()] [Out()] ref short Srv,
            [Optional()] [DefaultParameterValue("")] [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);


        // Original DispId: &H60030210

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030210)]
        void ReadValue(
            [In()] int XC_Code,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Data,
            [In()] [Out()] ref int Ind,
            [In()] [Out()] ref short Srv,
            [Optional()] [DefaultParameterValue("")] [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);


        // Original DispId: &H60030211

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030211)]
        Flag WordDecode([In()] int WordValue);


        // Original DispId: &H6003021C

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003021C)]
        void Enabled_Phone(
            [MarshalAs(UnmanagedType.BStr)] [In()] string NPhone,
            [In()] [Out()] ref short Activity,
            [In()] [Out()] ref int VAddress,
            [In()] [Out()] ref short Svr,
            [Optional()] [DefaultParameterValue(((short)(5)))] [In(), Out()] ref short Master,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Pwr);


        // Original DispId: &H6003021D

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003021D)]
        void DeleteGsmLog(
            [In()] int Ind,
            [In()] [Out()] ref short Srv,
            [Optional()] [DefaultParameterValue("")] [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr,
            [Optional()] [In(), Out()] ref bool MasterHP);


        // Original DispId: &H6003021E

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003021E)]
        void ReadGsmLog(
            [In()] int Ind,
            [In()] [Out()] ref short Srv,
            [Optional()] [DefaultParameterValue("")] [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr,
            [Optional()] [In(), Out()] ref bool MasterHP,
            [Optional()] [DefaultParameterValue(((int)(65535)))] [In(), Out()] ref int NumLog);


        // Original DispId: &H6003021F

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003021F)]
        void CheckPhone(
            [MarshalAs(UnmanagedType.BStr)] [In()] string NPhone,
            [In()] [Out()] ref int Ind,
            [In()] [Out()] ref short Srv,
            [Optional()] [DefaultParameterValue(((short)(0)))] [In(), Out()] ref short MasterHP);


        // Original DispId: &H60030220

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030220)]
        void ReadPhone(
            [In()] int Ind,
            [In()] [Out()] ref short Srv,
            [Optional()] [DefaultParameterValue(((short)(0)))] [In(), Out()] ref short MasterHP);


        // Original DispId: &H60030221

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030221)]
        void DeleteAllPhone(
            [In()] int Ind,
            [In()] [Out()] ref short Srv,
            [Optional()] [DefaultParameterValue(((short)(0)))] [In(), Out()] ref short MasterHP);


        // Original DispId: &H60030222

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030222)]
        void Log_Show(
            [MarshalAs(UnmanagedType.BStr)] [In()] string NameFile,
            [Optional()] [In(), Out()] ref byte MyMonth,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string MyYear,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string RootData);


        // Original DispId: &H6003022A

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003022A)]
        void Send_SMS_HP(
            [MarshalAs(UnmanagedType.BStr)] [In()] string PhoneNumber,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Msg,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Pwr);


        // Original DispId: &H60030235

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030235)]
        int WordToInteger([In()] int Valore);


        // Original DispId: &H60030236

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030236)]
        int IntegertoWord([In()] int Value);


        // Original DispId: &H60030241

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030241)]
        void Enabled_PhonePass(
            [MarshalAs(UnmanagedType.BStr)] [In()] string NPhone,
            [In()] [Out()] ref short Activity,
            [In()] [Out()] ref short TimeFrame,
            [In()] [Out()] ref int VAddress,
            [In()] [Out()] ref short Svr,
            [Optional()] [DefaultParameterValue(((short)(5)))] [In(), Out()] ref short Master,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Pwr);


        // Original DispId: &H6003024C

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003024C)]
        void Read_Band(
            [In()] short NBand,
            [In()] [Out()] ref int Ind,
            [In()] [Out()] ref short Srv,
            [Optional()] [DefaultParameterValue("")] [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);


        // Original DispId: &H6003024D

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003024D)]
        void Set_Band(
            [In()] short NBand,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string StartHour,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string StopHour,
            [In()] [Out()] ref short Address,
            [In()] [Out()] ref short Svr,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Pwr);


        // Original DispId: &H60030258

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030258)]
        void DALI_OnOff_Ballast(
            [In()] short Master,
            [In()] [Out()] ref short Line,
            [In()] [Out()] ref short Ballast,
            [In()] [Out()] ref short Value,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [Optional()] [DefaultParameterValue("")] [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);


        // Original DispId: &H60030259

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030259)]
        void DALI_OnOff_Group(
            [In()] short Master,
            [In()] [Out()] ref short Line,
            [In()] [Out()] ref short Group,
            [In()] [Out()] ref short Value,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [Optional()] [DefaultParameterValue("")] [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);


        // Original DispId: &H6003025A

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003025A)]
        void DALI_Dimmer_Ballast(
            [In()] short Master,
            [In()] [Out()] ref short Line,
            [In()] [Out()] ref short Ballast,
            [In()] [Out()] ref byte level,
            [In()] [Out()] ref byte Fade,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [Optional()] [DefaultParameterValue("")] [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);


        // Original DispId: &H6003025B

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003025B)]
        void DALI_Dimmer_Group(
            [In()] short Master,
            [In()] [Out()] ref short Line,
            [In()] [Out()] ref short Group,
            [In()] [Out()] ref byte level,
            [In()] [Out()] ref byte Fade,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [Optional()] [DefaultParameterValue("")] [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);


        // Original DispId: &H6003025C

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003025C)]
        void DALI_Go_To_Scene(
            [In()] short Master,
            [In()] [Out()] ref Array SceneL1,
            [In()] [Out()] ref Array SceneL2,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [Optional()] [DefaultParameterValue("")] [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);


        // Original DispId: &H6003025D

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003025D)]
        void HP_ReadStatusDALI(
            [In()] short Ind,
            [In()] [Out()] ref short Srv);


        // Original DispId: &H60030270

        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030270)]
        string FillPacket(
            [In(), Out()] ref short Master,
            [In(), Out()] ref short Node,
            [In(), Out()] ref bool PacWrite,
            [In(), Out()] ref int Cmd,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string subCmd);


        // Original DispId: &H6003027B

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003027B)]
        void Set_Digital_AV(
            [In()] short Master,
            [In()] [Out()] ref short Zone,
            [In()] [Out()] ref int Value,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [Optional()] [DefaultParameterValue("")] [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);


        // Original DispId: &H6003027C

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003027C)]
        void Read_Digital_AV(
            [In()] short Master,
            [In()] [Out()] ref short Zone,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv);


        // Original DispId: &H6003027D

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003027D)]
        void Set_Analog_AV(
            [In()] short Master,
            [In()] [Out()] ref short Zone,
            [In()] [Out()] ref short Command,
            [In()] [Out()] ref int Value,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [Optional()] [DefaultParameterValue("")] [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);


        // Original DispId: &H6003027E

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003027E)]
        void Read_Analog_AV(
            [In()] short Master,
            [In()] [Out()] ref short Zone,
            [In()] [Out()] ref short Command,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv);


        // Original DispId: &H6003027F

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003027F)]
        void Set_Scenery_AV(
            [In()] short Master,
            [In()] [Out()] ref short Scenery,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [Optional()] [DefaultParameterValue("")] [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);


        // Original DispId: &H60030280

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030280)]
        void IR_Command_AV(
            [In()] short Master,
            [In()] [Out()] ref Array IR_Command,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [Optional()] [DefaultParameterValue("")] [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);


        // Original DispId: &H6003028B

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003028B)]
        void Reset_AV(
            [In()] short Master,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [Optional()] [DefaultParameterValue("")] [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);


        // Original DispId: &H6003029B

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003029B)]
        int VirtualCpu_Address(
            [In()] short CPU_Address,
            [In()] [Out()] ref short Master,
            [In()] [Out()] ref short Node,
            [In()] [Out()] ref short Srv);


        // Original DispId: &H6003029E

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003029E)]
        bool StandbySvr(
            [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [In()] string Value,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Code);


        // Original DispId: &H600302A9

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600302A9)]
        void Status(
            [In()] short Ind,
            [In()] [Out()] ref short Srv);


        // Original DispId: &H600302B9

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600302B9)]
        int WriteBit(
            [In()] int Register,
            [In()] [Out()] ref byte Bit,
            [In()] [Out()] ref bool Value,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Code);


        // Original DispId: &H600302C7

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600302C7)]
        void SendFillPacked(
            [In()] short Master,
            [In()] [Out()] ref short Node,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [In()] [Out()] ref short Cmd,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string subCmd,
            [In()] [Out()] ref bool SendWrite,
            [Optional()] [DefaultParameterValue("pippo")] [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);


        // Original DispId: &H600302D2

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600302D2)]
        void SendEnabled(
            [In()] short Master,
            [In()] [Out()] ref short Node,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [Optional()] [DefaultParameterValue("")] [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);


        // Original DispId: &H600302E4

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600302E4)]
        void Service_Email(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Address,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Subject,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Msg,
            [In()] [Out()] ref short Srv,
            [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Attachment,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Pwr);


        // Original DispId: &H600302EF

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600302EF)]
        void Read_BandPhonePass(
            [In()] short Master,
            [In()] [Out()] ref short NBand,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [Optional()] [DefaultParameterValue("")] [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);


        // Original DispId: &H600302F0

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600302F0)]
        void Set_BandPhonePass(
            [In()] short Master,
            [In()] [Out()] ref short NBand,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string StartHour,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string StartMinute,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string StopHour,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string StopMinute,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [Optional()] [DefaultParameterValue("")] [In(), Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
    }
}
