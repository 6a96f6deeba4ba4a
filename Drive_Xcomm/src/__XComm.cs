/*
 * Declares, for COM interop, a dispatch-only interface whose members are reached by DispId through
 * IDispatch::Invoke, not by vtable slot, so the order of declaration has no effect on which member
 * is called. No member returns a value. Data comes back through ref parameters, which are
 * marshaled both ways as by-reference VARIANTs, so the callee may overwrite the caller's strings,
 * numbers, flags or arrays. Most members end with some mix of V_Address, Ind and Srv, but their
 * width, order and by-value or by-reference form change from member to member, so each signature
 * must match the COM side exactly. Nothing is stored here; the interop layer supplies the
 * implementation of every member.
 */
namespace Drive_Xcomm
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The GUID is the identity the COM side uses to match this interface, so changing it breaks
    /// the binding. InterfaceType 2 is ComInterfaceType.InterfaceIsIDispatch, which makes every
    /// call late-bound by DispId. TypeLibType 0x1090 combines the hidden, nonextensible and
    /// dispatchable type-library flags. The DispIds below are all distinct and run from 1 to 0x4c;
    /// two members sharing one would send both calls to the same target.
    /// </summary>
    [Guid("CDC6630C-5CB8-4CDE-B833-D11F3B9D7241"), InterfaceType((short) 2), ComImport, TypeLibType((short) 0x1090)]
    public interface __XComm
    {
        /// <summary>
        /// Code is sent by value, while the five BSTR slots go by reference, so anything the callee
        /// writes to Data1 through Data5 replaces the caller's strings once the call returns. A
        /// null string is sent as a null BSTR.
        /// </summary>
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(0x25)]
        void AdditionalData([In] int Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data3, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data4, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data5);
        /// <summary>
        /// Zone, Cmd, V_Address, Ind and Srv are 16-bit and Value is 32-bit, all by reference.
        /// Widening any of them changes the VARIANT type the COM side receives, so the widths must
        /// stay as declared.
        /// </summary>
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(0x47)]
        void AudioZoneLevelCmd([In] int MasterIO, [In, Out] ref short Zone, [In, Out] ref short Cmd, [In, Out] ref int Value, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// An [In] bool is marshaled as a VARIANT_BOOL, so true arrives on the COM side as -1
        /// rather than 1.
        /// </summary>
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(0x31)]
        void Autocut([In] bool Status, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(0x45)]
        void CalledByRomm([In] bool Status, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// CodeI is a 32-bit by-reference value that sits between the by-value Reader and the usual
        /// 16-bit triple.
        /// </summary>
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(0x1b)]
        void CardCodeIError([In] short Reader, [In, Out] ref int CodeI, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Ind comes before V_Address here, the reverse of most members, and there is no Srv.
        /// Dispatch arguments are positional and both values are 16-bit, so swapping them at a call
        /// site goes unnoticed and simply exchanges their values.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4), PreserveSig]
        void CardDeleted([In] int NCard, [MarshalAs(UnmanagedType.I4), In, Out] ref int TCard, [MarshalAs(UnmanagedType.I2), In, Out] ref short Ind, [MarshalAs(UnmanagedType.I2), In, Out] ref short V_Address);
        /// <summary>
        /// Same Ind-then-V_Address order as CardDeleted, but without TCard.
        /// </summary>
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(11)]
        void CardDelayed([In] int NCard, [MarshalAs(UnmanagedType.I2), In, Out] ref short Ind, [MarshalAs(UnmanagedType.I2), In, Out] ref short V_Address);
        /// <summary>
        /// The date and hour travel as plain BSTRs, not as an automation DATE, so their format is
        /// whatever the strings hold. Either string may be replaced by the callee.
        /// </summary>
        [PreserveSig, DispId(18), MethodImpl(MethodImplOptions.InternalCall)]
        void CardInserted([In] int NumCard, [MarshalAs(UnmanagedType.I2), In, Out] ref short level, [In, MarshalAs(UnmanagedType.I4), Out] ref int Data1, [MarshalAs(UnmanagedType.I4), In, Out] ref int Data2, [MarshalAs(UnmanagedType.BStr), Out, In] ref string xDate, [MarshalAs(UnmanagedType.BStr), Out, In] ref string xHour);
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(0x1a)]
        void CardPasswordError([In] short Reader, [MarshalAs(UnmanagedType.I2), Out, In] ref short V_Address, [MarshalAs(UnmanagedType.I2), In, Out] ref short Ind, [MarshalAs(UnmanagedType.I2), In, Out] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x19), PreserveSig]
        void CardReadError([In] short Reader, [MarshalAs(UnmanagedType.I2), Out, In] ref short V_Address, [MarshalAs(UnmanagedType.I2), In, Out] ref short Ind, [MarshalAs(UnmanagedType.I2), Out, In] ref short Srv);
        /// <summary>
        /// Shares its exact signature with CardDeleted, so only the DispId, 3 versus 4, decides
        /// which of the two is invoked.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3), PreserveSig]
        void CardStored([In] int NCard, [MarshalAs(UnmanagedType.I4), In, Out] ref int TCard, [MarshalAs(UnmanagedType.I2), Out, In] ref short Ind, [Out, MarshalAs(UnmanagedType.I2), In] ref short V_Address);
        /// <summary>
        /// V_Address is a by-value 32-bit int here, so any change the callee makes to it is lost.
        /// Only Ind comes back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x11), PreserveSig]
        void DeletedAllTransitions([In] int V_Address, [In, Out, MarshalAs(UnmanagedType.I4)] ref int Ind);
        /// <summary>
        /// DimmerL1 and DimmerL2 go as by-reference SAFEARRAYs whose element type is taken from the
        /// managed arrays passed in. The callee may hand back different arrays, so read them again
        /// after the call instead of relying on the old references. FadeL1 and FadeL2 are single
        /// unsigned bytes, limited to 0 through 255.
        /// </summary>
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(0x42)]
        void DimmerBallastDALI([In] int MasterIO, [In, Out] ref int SlaveIO, [In, Out] ref Array DimmerL1, [In, Out] ref byte FadeL1, [In, Out] ref Array DimmerL2, [In, Out] ref byte FadeL2, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Has the same layout as DimmerBallastDALI, with the arrays named as groups, so both need
        /// the same care about arrays being replaced by the callee.
        /// </summary>
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(0x43)]
        void DimmerGroupDALI([In] int MasterIO, [In, Out] ref int SlaveIO, [In, Out] ref Array GroupL1, [In, Out] ref byte FadeL1, [In, Out] ref Array GroupL2, [In, Out] ref byte FadeL2, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [PreserveSig, DispId(0x21), MethodImpl(MethodImplOptions.InternalCall)]
        void DisplayRead([In] short Index, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out, MarshalAs(UnmanagedType.I2)] ref short V_Address, [MarshalAs(UnmanagedType.I2), Out, In] ref short Ind, [Out, In, MarshalAs(UnmanagedType.I2)] ref short Srv);
        /// <summary>
        /// F1 is by value and F2 to F4 are by reference, so only the last three flags can carry a
        /// change back to the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), PreserveSig, DispId(0x3a)]
        void DSPSwitchON([In] bool F1, [In, Out] ref bool F2, [Out, In] ref bool F3, [Out, In] ref bool F4, [In, Out, MarshalAs(UnmanagedType.I2)] ref short V_Address, [MarshalAs(UnmanagedType.I2), In, Out] ref short Ind, [In, Out, MarshalAs(UnmanagedType.I2)] ref short Srv);
        /// <summary>
        /// Like DSPSwitchON, but it adds a by-reference Mode string and leaves the 16-bit triple at
        /// its default marshaling.
        /// </summary>
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(0x20)]
        void DSPSwitchStatus([In] bool F1, [In, Out] ref bool F2, [In, Out] ref bool F3, [In, Out] ref bool F4, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Mode, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Takes one by-value BSTR and returns nothing to the caller.
        /// </summary>
        [PreserveSig, DispId(0x2b), MethodImpl(MethodImplOptions.InternalCall)]
        void ElectronTerminate([MarshalAs(UnmanagedType.BStr), In] string NameDrive);
        /// <summary>
        /// Has no V_Address. Msg, Ind and Srv are all open to change by the callee.
        /// </summary>
        [PreserveSig, DispId(30), MethodImpl(MethodImplOptions.InternalCall)]
        void FireEvent([In] int Code, [Out, MarshalAs(UnmanagedType.BStr), In] ref string Msg, [MarshalAs(UnmanagedType.I2), In, Out] ref short Ind, [Out, In, MarshalAs(UnmanagedType.I2)] ref short Srv);
        /// <summary>
        /// Flag is passed by reference as AccessStatus with no MarshalAs, so its COM form follows
        /// the default marshaling for that type.
        /// </summary>
        [PreserveSig, DispId(0x49), MethodImpl(MethodImplOptions.InternalCall)]
        void HPAccessStatus([In] int MasterIO, [MarshalAs(UnmanagedType.I4), Out, In] ref int SlaveIO, [In, Out] ref AccessStatus Flag, [MarshalAs(UnmanagedType.I2), Out, In] ref short V_Address, [In, Out, MarshalAs(UnmanagedType.I2)] ref short Ind, [Out, In, MarshalAs(UnmanagedType.I2)] ref short Srv);
        [MethodImpl(MethodImplOptions.InternalCall), PreserveSig, DispId(0x44)]
        void HPDspStatus([In] int MasterIO, [MarshalAs(UnmanagedType.I4), Out, In] ref int SlaveIO, [MarshalAs(UnmanagedType.I2), Out, In] ref short Page, [Out, In] ref bool F1, [Out, In] ref bool F2, [Out, In] ref bool F3, [Out, In] ref bool F4, [Out, In, MarshalAs(UnmanagedType.I2)] ref short V_Address, [MarshalAs(UnmanagedType.I2), In, Out] ref short Ind, [MarshalAs(UnmanagedType.I2), Out, In] ref short Srv);
        /// <summary>
        /// Master and Slave are 16-bit, V_Address and Ind are 32-bit, and Srv stays 16-bit. xHour
        /// comes before xDate, the reverse of CardInserted, and EndCard returns as a VARIANT_BOOL.
        /// </summary>
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(0x2f)]
        void HPReadLogCard([MarshalAs(UnmanagedType.I2), In] short Master, [In, MarshalAs(UnmanagedType.I2), Out] ref short Slave, [In, Out, MarshalAs(UnmanagedType.I4)] ref int Card, [MarshalAs(UnmanagedType.I4), In, Out] ref int Data, [Out, MarshalAs(UnmanagedType.I4), In] ref int Status, [Out, MarshalAs(UnmanagedType.BStr), In] ref string xHour, [Out, MarshalAs(UnmanagedType.BStr), In] ref string xDate, [In, Out] ref bool EndCard, [Out, In] ref int V_Address, [In, Out] ref int Ind, [MarshalAs(UnmanagedType.I2), In, Out] ref short Srv);
        /// <summary>
        /// The entire exchange is one by-reference SAFEARRAY, with no address or index values
        /// alongside it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), PreserveSig, DispId(0x2d)]
        void HPStatus([In, Out] ref Array Data);
        /// <summary>
        /// Master and Slave are both 32-bit here, unlike the 16-bit pair in HPReadLogCard.
        /// </summary>
        [DispId(0x35), MethodImpl(MethodImplOptions.InternalCall), PreserveSig]
        void HPStatusAuxTermoReg([In] int Master, [Out, MarshalAs(UnmanagedType.I4), In] ref int Slave, [MarshalAs(UnmanagedType.BStr), In, Out] ref string Data, [Out, In, MarshalAs(UnmanagedType.I2)] ref short V_Address, [MarshalAs(UnmanagedType.I2), Out, In] ref short Ind, [MarshalAs(UnmanagedType.I2), In, Out] ref short Srv);
        /// <summary>
        /// Works like HPStatus, with the 16-bit triple added after the array.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), PreserveSig, DispId(50)]
        void HPStatusFull([In, Out] ref Array Data, [MarshalAs(UnmanagedType.I2), In, Out] ref short V_Address, [MarshalAs(UnmanagedType.I2), In, Out] ref short Ind, [In, Out, MarshalAs(UnmanagedType.I2)] ref short Srv);
        /// <summary>
        /// InCardA, InCardB, OutCardA and OutCardB share this exact parameter list and differ only
        /// in DispId (0x15, 0x17, 0x16 and 0x18). A call sent to the wrong one still marshals
        /// without error. V_Address and Ind are 32-bit in all four.
        /// </summary>
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(0x15)]
        void InCardA([In] int CodeImp, [In, Out] ref int NumCard, [In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DataScad, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In, Out] ref short Timeframes, [In, Out] ref int OptValue1, [In, Out] ref int Optvalue2, [In, Out] ref int V_Address, [In, Out] ref int Ind, [In, Out] ref short Srv);
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(0x17)]
        void InCardB([In] int CodeImp, [In, Out] ref int NumCard, [In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DataScad, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In, Out] ref short Timeframes, [In, Out] ref int OptValue1, [In, Out] ref int Optvalue2, [In, Out] ref int V_Address, [In, Out] ref int Ind, [In, Out] ref short Srv);
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(0x37)]
        void Intrusion([In] bool Status, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Every parameter, the first included, is by reference, so the callee can change IR_Type
        /// and all four codes. There is no V_Address.
        /// </summary>
        [PreserveSig, DispId(0x2e), MethodImpl(MethodImplOptions.InternalCall)]
        void IRcode([In, MarshalAs(UnmanagedType.I4), Out] ref int IR_Type, [MarshalAs(UnmanagedType.I4), Out, In] ref int CodeA, [MarshalAs(UnmanagedType.I4), In, Out] ref int CodeB, [MarshalAs(UnmanagedType.I4), In, Out] ref int CodeC, [MarshalAs(UnmanagedType.I4), In, Out] ref int CodeD, [MarshalAs(UnmanagedType.I2), Out, In] ref short Ind, [Out, In, MarshalAs(UnmanagedType.I2)] ref short Srv);
        /// <summary>
        /// The single by-reference BSTR is both the input and the output.
        /// </summary>
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(0x2c)]
        void MailMessage([Out, MarshalAs(UnmanagedType.BStr), In] ref string Msg);
        /// <summary>
        /// MemoryDeleted and MemoryStored share one signature with Ind before V_Address, so only
        /// DispId 10 versus 9 tells them apart.
        /// </summary>
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(10)]
        void MemoryDeleted([In] int NCard, [Out, In, MarshalAs(UnmanagedType.I2)] ref short Ind, [In, Out, MarshalAs(UnmanagedType.I2)] ref short V_Address);
        [PreserveSig, DispId(9), MethodImpl(MethodImplOptions.InternalCall)]
        void MemoryStored([In] int NCard, [Out, In, MarshalAs(UnmanagedType.I2)] ref short Ind, [MarshalAs(UnmanagedType.I2), Out, In] ref short V_Address);
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(0x16)]
        void OutCardA([In] int CodeImp, [In, Out] ref int NumCard, [In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DataScad, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In, Out] ref short Timeframes, [In, Out] ref int OptValue1, [In, Out] ref int Optvalue2, [In, Out] ref int V_Address, [In, Out] ref int Ind, [In, Out] ref short Srv);
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(0x18)]
        void OutCardB([In] int CodeImp, [In, Out] ref int NumCard, [In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DataScad, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In, Out] ref short Timeframes, [In, Out] ref int OptValue1, [In, Out] ref int Optvalue2, [In, Out] ref int V_Address, [In, Out] ref int Ind, [In, Out] ref short Srv);
        /// <summary>
        /// NPhone is a by-value BSTR. The Ind-then-V_Address order matches the card members, and
        /// Srv is added at the end. PhoneStored has the identical shape under DispId 60.
        /// </summary>
        [DispId(0x3d), MethodImpl(MethodImplOptions.InternalCall), PreserveSig]
        void PhoneDeleted([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out, MarshalAs(UnmanagedType.I4)] ref int TCard, [MarshalAs(UnmanagedType.I2), Out, In] ref short Ind, [MarshalAs(UnmanagedType.I2), In, Out] ref short V_Address, [In, Out, MarshalAs(UnmanagedType.I2)] ref short Srv);
        [DispId(60), PreserveSig, MethodImpl(MethodImplOptions.InternalCall)]
        void PhoneStored([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out, MarshalAs(UnmanagedType.I4)] ref int TCard, [MarshalAs(UnmanagedType.I2), In, Out] ref short Ind, [In, Out, MarshalAs(UnmanagedType.I2)] ref short V_Address, [Out, In, MarshalAs(UnmanagedType.I2)] ref short Srv);
        [PreserveSig, DispId(0x2a), MethodImpl(MethodImplOptions.InternalCall)]
        void PlayerMsg([In, MarshalAs(UnmanagedType.I2)] short Id_Player, [In, MarshalAs(UnmanagedType.I2), Out] ref short CodeMsg, [MarshalAs(UnmanagedType.BStr), In, Out] ref string Msg, [In, MarshalAs(UnmanagedType.I2), Out] ref short Srv);
        /// <summary>
        /// Value is by value, while Alarm and FaultSensor are by-reference VARIANT_BOOLs the callee
        /// may set.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), PreserveSig, DispId(0x1f)]
        void ReadAIRQuality([In] int Value, [In, Out] ref bool Alarm, [Out, In] ref bool FaultSensor, [MarshalAs(UnmanagedType.I2), In, Out] ref short V_Address, [Out, In, MarshalAs(UnmanagedType.I2)] ref short Ind, [Out, In, MarshalAs(UnmanagedType.I2)] ref short Srv);
        /// <summary>
        /// The start and stop hours are BSTRs, not numbers, so no range check happens during
        /// marshaling.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3f), PreserveSig]
        void ReadBand([In] int MasterIO, [In, Out, MarshalAs(UnmanagedType.I4)] ref int SlaveIO, [MarshalAs(UnmanagedType.I2), Out, In] ref short Band, [MarshalAs(UnmanagedType.BStr), Out, In] ref string StartHour, [In, MarshalAs(UnmanagedType.BStr), Out] ref string StopHour, [In, MarshalAs(UnmanagedType.I2), Out] ref short V_Address, [MarshalAs(UnmanagedType.I2), Out, In] ref short Ind, [MarshalAs(UnmanagedType.I2), In, Out] ref short Srv);
        /// <summary>
        /// Hours and minutes arrive as four separate BSTRs rather than as two time values.
        /// </summary>
        [PreserveSig, DispId(0x4c), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadBandPhonePass([In] int MasterIO, [In, Out, MarshalAs(UnmanagedType.I2)] ref short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [MarshalAs(UnmanagedType.BStr), Out, In] ref string StartMinute, [MarshalAs(UnmanagedType.BStr), Out, In] ref string StopHour, [In, MarshalAs(UnmanagedType.BStr), Out] ref string StopMinute, [MarshalAs(UnmanagedType.I2), Out, In] ref short V_Address, [Out, In, MarshalAs(UnmanagedType.I2)] ref short Ind, [Out, MarshalAs(UnmanagedType.I2), In] ref short Srv);
        /// <summary>
        /// NCard is a by-value BSTR here, while the other card members take it as an int. The order
        /// is Ind, V_Address, Srv.
        /// </summary>
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(0x1c)]
        void ReadBarCode([In, MarshalAs(UnmanagedType.BStr)] string NCard, [In, Out] ref short Ind, [In, Out] ref short V_Address, [In, Out] ref short Srv);
        /// <summary>
        /// EndCard comes last and returns as a VARIANT_BOOL. Ind comes before V_Address.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2), PreserveSig]
        void ReadCard([In] int NCard, [In, Out, MarshalAs(UnmanagedType.I2)] ref short Ind, [In, Out, MarshalAs(UnmanagedType.I2)] ref short V_Address, [In, Out] ref bool EndCard);
        /// <summary>
        /// No address, index or Srv values are exchanged; only the card data goes both ways.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), PreserveSig, DispId(0x24)]
        void ReadCardRecorder([In] int CodeImp, [In, MarshalAs(UnmanagedType.I4), Out] ref int CardNum, [In, MarshalAs(UnmanagedType.I2), Out] ref short level, [MarshalAs(UnmanagedType.BStr), In, Out] ref string DateScad, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string HourScad);
        /// <summary>
        /// Matches InCardA except for the extra 32-bit CardError after NumCard, so the positions of
        /// all later arguments shift by one. ReadCardB has the same shape under DispId 0x14.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x13), PreserveSig]
        void ReadCardA([In] int CodeImp, [MarshalAs(UnmanagedType.I4), Out, In] ref int NumCard, [MarshalAs(UnmanagedType.I4), Out, In] ref int CardError, [MarshalAs(UnmanagedType.I2), In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DataScad, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In, Out, MarshalAs(UnmanagedType.I2)] ref short Timeframes, [Out, MarshalAs(UnmanagedType.I4), In] ref int OptValue1, [In, Out, MarshalAs(UnmanagedType.I4)] ref int Optvalue2, [MarshalAs(UnmanagedType.I4), Out, In] ref int V_Address, [MarshalAs(UnmanagedType.I4), In, Out] ref int Ind, [MarshalAs(UnmanagedType.I2), Out, In] ref short Srv);
        [PreserveSig, DispId(0x14), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadCardB([In] int CodeImp, [Out, In, MarshalAs(UnmanagedType.I4)] ref int NumCard, [In, Out, MarshalAs(UnmanagedType.I4)] ref int CardError, [MarshalAs(UnmanagedType.I2), Out, In] ref short level, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string DataScad, [MarshalAs(UnmanagedType.BStr), Out, In] ref string HourScad, [In, Out, MarshalAs(UnmanagedType.I2)] ref short Timeframes, [MarshalAs(UnmanagedType.I4), Out, In] ref int OptValue1, [In, Out, MarshalAs(UnmanagedType.I4)] ref int Optvalue2, [In, Out, MarshalAs(UnmanagedType.I4)] ref int V_Address, [MarshalAs(UnmanagedType.I4), Out, In] ref int Ind, [In, Out, MarshalAs(UnmanagedType.I2)] ref short Srv);
        /// <summary>
        /// CodeTag travels as a VT_R8 double, so whole numbers up to 2^53 pass exactly.
        /// </summary>
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(0x28)]
        void ReadCardTV([In] double CodeTag, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(0x27)]
        void ReadDimmer([MarshalAs(UnmanagedType.I2), In] short Register, [MarshalAs(UnmanagedType.I2), Out, In] ref short Value, [MarshalAs(UnmanagedType.I2), In, Out] ref short Ind, [MarshalAs(UnmanagedType.I2), Out, In] ref short V_Address, [Out, MarshalAs(UnmanagedType.I2), In] ref short Srv);
        /// <summary>
        /// V_Address and Ind are 32-bit and Srv is 16-bit, the same split as HPReadLogCard. xHour
        /// comes before xDate.
        /// </summary>
        [PreserveSig, DispId(0x10), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadLogCard([In] int Card, [MarshalAs(UnmanagedType.I4), In, Out] ref int Status, [MarshalAs(UnmanagedType.BStr), Out, In] ref string xHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string xDate, [Out, In] ref bool EndCard, [In, Out] ref int V_Address, [Out, MarshalAs(UnmanagedType.I4), In] ref int Ind, [MarshalAs(UnmanagedType.I2), Out, In] ref short Srv);
        /// <summary>
        /// EndLog is the by-reference flag that follows the four log strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), PreserveSig, DispId(0x23)]
        void ReadLogCassaforte([In] int Code, [Out, MarshalAs(UnmanagedType.BStr), In] ref string LogCode, [Out, MarshalAs(UnmanagedType.BStr), In] ref string Log, [In, MarshalAs(UnmanagedType.BStr), Out] ref string xHour, [MarshalAs(UnmanagedType.BStr), Out, In] ref string xDate, [Out, In] ref bool EndLog, [Out, In, MarshalAs(UnmanagedType.I2)] ref short V_Address, [Out, MarshalAs(UnmanagedType.I2), In] ref short Ind, [MarshalAs(UnmanagedType.I2), Out, In] ref short Srv);
        /// <summary>
        /// xEvent is by value, and the other strings and counts may all be rewritten by the callee.
        /// </summary>
        [DispId(0x39), MethodImpl(MethodImplOptions.InternalCall), PreserveSig]
        void ReadLogGsm([In, MarshalAs(UnmanagedType.BStr)] string xEvent, [Out, MarshalAs(UnmanagedType.BStr), In] ref string xCode, [Out, MarshalAs(UnmanagedType.I2), In] ref short NumMsg, [Out, In, MarshalAs(UnmanagedType.I2)] ref short NumPhone, [MarshalAs(UnmanagedType.BStr), In, Out] ref string xHour, [MarshalAs(UnmanagedType.BStr), Out, In] ref string xDate, [Out, In] ref int V_Address, [In, Out] ref int Ind, [MarshalAs(UnmanagedType.I2), Out, In] ref short Srv);
        /// <summary>
        /// Msg is an object marshaled as a by-value VARIANT, so it can hold any automation type,
        /// such as a string or a SAFEARRAY, and changes made by the callee do not come back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4a), PreserveSig]
        void ReadLogPhonePass([In, MarshalAs(UnmanagedType.Struct)] object Msg, [Out, In, MarshalAs(UnmanagedType.I2)] ref short V_Address, [MarshalAs(UnmanagedType.I2), In, Out] ref short Ind, [MarshalAs(UnmanagedType.I2), In, Out] ref short Srv);
        /// <summary>
        /// Both V_Address and Ind are 32-bit and by reference, and there is no Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(15), PreserveSig]
        void ReadNumTransitions([In] int NumTrans, [Out, MarshalAs(UnmanagedType.I4), In] ref int V_Address, [Out, MarshalAs(UnmanagedType.I4), In] ref int Ind);
        /// <summary>
        /// Master and NPhone are by value. EndPhone comes after Srv, unlike the End flags in the
        /// log members, which come before the triple.
        /// </summary>
        [PreserveSig, DispId(0x3e), MethodImpl(MethodImplOptions.InternalCall)]
        void ReadPhone([MarshalAs(UnmanagedType.I2), In] short Master, [MarshalAs(UnmanagedType.BStr), In] string NPhone, [MarshalAs(UnmanagedType.I2), In, Out] ref short Ind, [Out, MarshalAs(UnmanagedType.I2), In] ref short V_Address, [MarshalAs(UnmanagedType.I2), Out, In] ref short Srv, [Out, In] ref bool EndPhone);
        [MethodImpl(MethodImplOptions.InternalCall), PreserveSig, DispId(14)]
        void ReadPassword([In, MarshalAs(UnmanagedType.BStr)] string Pass);
        /// <summary>
        /// PhoneNumber is by value and Msg by reference. SMSCommandLevel2 and SMSCommandLevel3 use
        /// this same signature under DispIds 7 and 8.
        /// </summary>
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
        void ReadSMS([MarshalAs(UnmanagedType.BStr), In] string PhoneNumber, [Out, MarshalAs(UnmanagedType.BStr), In] ref string Msg);
        /// <summary>
        /// Port is a by-reference 32-bit int, so the callee may change it together with Msg.
        /// </summary>
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(13)]
        void ReadSocket([In, MarshalAs(UnmanagedType.BStr)] string IP, [MarshalAs(UnmanagedType.I4), Out, In] ref int Port, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg);
        /// <summary>
        /// RemoteIP is a by-reference VARIANT, so the callee may return a value of a different
        /// automation type from the one passed in.
        /// </summary>
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(12)]
        void RemoteCardDelayed([In] int NCard, [In, Out] ref short Ind, [In, Out] ref short V_Address, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object RemoteIP);
        /// <summary>
        /// Ind is by value here, so only Srv can be changed by the callee.
        /// </summary>
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(0x29)]
        void RemovedCardTV([In] short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// V_Address is by value and 16-bit here, and only Ind and Srv come back.
        /// </summary>
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(0x22)]
        void ResetButtonDSP([In] short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(0x3b)]
        void Ring([MarshalAs(UnmanagedType.BStr), In] string Phone, [Out, In, MarshalAs(UnmanagedType.I2)] ref short V_Address, [MarshalAs(UnmanagedType.I2), Out, In] ref short Ind, [MarshalAs(UnmanagedType.I2), In, Out] ref short Srv);
        [DispId(7), MethodImpl(MethodImplOptions.InternalCall), PreserveSig]
        void SMSCommandLevel2([MarshalAs(UnmanagedType.BStr), In] string PhoneNumber, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string Msg);
        [PreserveSig, DispId(8), MethodImpl(MethodImplOptions.InternalCall)]
        void SMSCommandLevel3([MarshalAs(UnmanagedType.BStr), In] string PhoneNumber, [Out, MarshalAs(UnmanagedType.BStr), In] ref string Msg);
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(0x34)]
        void SOSalarm([In] bool Status, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        [PreserveSig, DispId(0x46), MethodImpl(MethodImplOptions.InternalCall)]
        void StatusAudioZone([In] int MasterIO, [In, MarshalAs(UnmanagedType.I2), Out] ref short Zone, [In, Out, MarshalAs(UnmanagedType.I4)] ref int Value, [MarshalAs(UnmanagedType.I2), In, Out] ref short V_Address, [Out, In, MarshalAs(UnmanagedType.I2)] ref short Ind, [In, Out, MarshalAs(UnmanagedType.I2)] ref short Srv);
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(0x33)]
        void StatusAux([In, MarshalAs(UnmanagedType.BStr)] string Data, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// Status and the two ballast arrays are three separate by-reference SAFEARRAYs, and each
        /// may come back replaced.
        /// </summary>
        [DispId(0x40), PreserveSig, MethodImpl(MethodImplOptions.InternalCall)]
        void StatusDALI([In] int MasterIO, [In, Out, MarshalAs(UnmanagedType.I4)] ref int SlaveIO, [In, Out] ref Array Status, [In, Out] ref Array StatusBallastL1, [In, Out] ref Array StatusBallastL2, [In, Out, MarshalAs(UnmanagedType.I2)] ref short V_Address, [In, Out, MarshalAs(UnmanagedType.I2)] ref short Ind, [MarshalAs(UnmanagedType.I2), Out, In] ref short Srv);
        /// <summary>
        /// Flag, Flag2, Flag3 and SignalLevel are all 32-bit and by reference, ahead of the 16-bit
        /// triple.
        /// </summary>
        [DispId(0x4b), PreserveSig, MethodImpl(MethodImplOptions.InternalCall)]
        void StatusGSM([In] int MasterIO, [In, Out, MarshalAs(UnmanagedType.I4)] ref int SlaveIO, [In, Out, MarshalAs(UnmanagedType.I4)] ref int Flag, [MarshalAs(UnmanagedType.I4), In, Out] ref int Flag2, [MarshalAs(UnmanagedType.I4), Out, In] ref int Flag3, [MarshalAs(UnmanagedType.I4), In, Out] ref int SignalLevel, [Out, MarshalAs(UnmanagedType.I2), In] ref short V_Address, [MarshalAs(UnmanagedType.I2), Out, In] ref short Ind, [Out, MarshalAs(UnmanagedType.I2), In] ref short Srv);
        /// <summary>
        /// A single by-reference SAFEARRAY sits between SlaveIO and the triple.
        /// </summary>
        [PreserveSig, DispId(0x41), MethodImpl(MethodImplOptions.InternalCall)]
        void StatusOnOffDALI([In] int MasterIO, [In, MarshalAs(UnmanagedType.I4), Out] ref int SlaveIO, [In, Out] ref Array Ballast, [MarshalAs(UnmanagedType.I2), In, Out] ref short V_Address, [Out, MarshalAs(UnmanagedType.I2), In] ref short Ind, [MarshalAs(UnmanagedType.I2), In, Out] ref short Srv);
        [DispId(0x36), PreserveSig, MethodImpl(MethodImplOptions.InternalCall)]
        void SubWatchdogHotel([In, MarshalAs(UnmanagedType.BStr)] string Data, [Out, MarshalAs(UnmanagedType.I2), In] ref short V_Address, [Out, MarshalAs(UnmanagedType.I2), In] ref short Ind, [Out, MarshalAs(UnmanagedType.I2), In] ref short Srv);
        /// <summary>
        /// HostIP is by value and hostname by reference. Srv is the only value from the usual
        /// triple.
        /// </summary>
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(0x1d)]
        void VideoMotionAlarm([In, MarshalAs(UnmanagedType.BStr)] string HostIP, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string hostname, [In, Out] ref short Srv);
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(0x30)]
        void Watchdog([In] bool Status, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
        /// <summary>
        /// PhoneNumber is by reference here, unlike ReadSMS, so the callee may change the number as
        /// well as the message.
        /// </summary>
        [DispId(0x26), PreserveSig, MethodImpl(MethodImplOptions.InternalCall)]
        void XCSmsStatus([Out, MarshalAs(UnmanagedType.BStr), In] ref string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.I4)] ref int NodeAddress, [MarshalAs(UnmanagedType.BStr), Out, In] ref string Msg);
        /// <summary>
        /// Carries one by-value BSTR and nothing comes back.
        /// </summary>
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
        void XCommFault([In, MarshalAs(UnmanagedType.BStr)] string Msg);
        /// <summary>
        /// Msg is by value, and both Code and XSCode are 32-bit by-reference values the callee may
        /// set.
        /// </summary>
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        void XCommRX([MarshalAs(UnmanagedType.BStr), In] string Msg, [MarshalAs(UnmanagedType.I4), In, Out] ref int Code, [Out, MarshalAs(UnmanagedType.I4), In] ref int XSCode);
        /// <summary>
        /// ZoneEvent and ZoneEventSTR carry the same zone data, as a by-reference SAFEARRAY here
        /// and as one BSTR under DispId 0x48. The caller picks the form by choosing the member.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), PreserveSig, DispId(0x38)]
        void ZoneEvent([MarshalAs(UnmanagedType.I2), In] short Zone, [In, Out] ref Array Value, [MarshalAs(UnmanagedType.I2), In, Out] ref short V_Address, [In, Out, MarshalAs(UnmanagedType.I2)] ref short Ind, [MarshalAs(UnmanagedType.I2), Out, In] ref short Srv);
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(0x48)]
        void ZoneEventSTR([In] short Zone, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string values, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);
    }
}
