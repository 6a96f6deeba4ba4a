/*
 * Declares the delegate types that fix the exact signatures handlers must have for the XComm
 * callbacks, with marshalling attributes that set how each argument crosses the COM boundary. Most
 * delegates take one leading argument by value with [In] and pass the rest by ref with [In, Out],
 * so values a handler assigns to those parameters are written back to the caller. Many end with
 * the trio V_Address, Ind, Srv, but the order and the integer width of these fields vary between
 * delegates, and arguments bind by position, not by name.
 */
namespace Drive_Xcomm
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComVisible(false) keeps the delegate out of the exported COM type library. Only MasterIO is
    /// read-only. Zone, Cmd, Value and the trailing V_Address, Ind, Srv shorts are by-reference
    /// slots that a handler may overwrite.
    /// </summary>
    [ComVisible(false)]
    public delegate void __XComm_AudioZoneLevelCmdEventHandler([In] int MasterIO, [In, Out] ref short Zone, [In, Out] ref short Cmd, [In, Out] ref int Value, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

    /// <summary>
    /// Data is marshalled as a BStr by reference, so a handler that assigns a new string replaces
    /// the text the caller sees after the call returns.
    /// </summary>
    [ComVisible(false)]
    public delegate void __XComm_AutocutEventHandler([In] bool Status, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

    [ComVisible(false)]
    public delegate void __XComm_CalledByRommEventHandler([In] bool Status, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

    [ComVisible(false)]
    public delegate void __XComm_CardCodeIErrorEventHandler([In] short Reader, [In, Out] ref int CodeI, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

    /// <summary>
    /// This trio is shorter and reordered: Ind comes before V_Address and there is no Srv. A
    /// handler copied from a delegate that uses V_Address, Ind order would read the two values
    /// swapped.
    /// </summary>
    [ComVisible(false)]
    public delegate void __XComm_CardDelayedEventHandler([In] int NCard, [In, Out] ref short Ind, [In, Out] ref short V_Address);

    /// <summary>
    /// Besides the card number, TCard is also passed back by reference. The same Ind-then-V_Address
    /// order as CardDelayed applies.
    /// </summary>
    [ComVisible(false)]
    public delegate void __XComm_CardDeletedEventHandler([In] int NCard, [In, Out] ref int TCard, [In, Out] ref short Ind, [In, Out] ref short V_Address);

    [ComVisible(false)]
    public delegate void __XComm_CardPasswordErrorEventHandler([In] short Reader, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

    [ComVisible(false)]
    public delegate void __XComm_CardReadErrorEventHandler([In] short Reader, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

    [ComVisible(false)]
    public delegate void __XComm_CardStoredEventHandler([In] int NCard, [In, Out] ref int TCard, [In, Out] ref short Ind, [In, Out] ref short V_Address);

    /// <summary>
    /// V_Address is an int passed by value here, so a change made to it stays inside the handler.
    /// Only Ind, also an int, flows back.
    /// </summary>
    [ComVisible(false)]
    public delegate void __XComm_DeletedAllTransitionsEventHandler([In] int V_Address, [In, Out] ref int Ind);

    /// <summary>
    /// DimmerL1 and DimmerL2 are untyped System.Array references, so the signature does not fix
    /// their element type or length, and the handler must check both before indexing. Each has its
    /// own byte fade value, FadeL1 and FadeL2.
    /// </summary>
    [ComVisible(false)]
    public delegate void __XComm_DimmerBallastDALIEventHandler([In] int MasterIO, [In, Out] ref int SlaveIO, [In, Out] ref Array DimmerL1, [In, Out] ref byte FadeL1, [In, Out] ref Array DimmerL2, [In, Out] ref byte FadeL2, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

    /// <summary>
    /// This has the same layout as the DALI ballast delegate, except that it carries group arrays
    /// in place of dimmer arrays.
    /// </summary>
    [ComVisible(false)]
    public delegate void __XComm_DimmerGroupDALIEventHandler([In] int MasterIO, [In, Out] ref int SlaveIO, [In, Out] ref Array GroupL1, [In, Out] ref byte FadeL1, [In, Out] ref Array GroupL2, [In, Out] ref byte FadeL2, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

    [ComVisible(false)]
    public delegate void __XComm_DisplayReadEventHandler([In] short Index, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

    [ComVisible(false)]
    public delegate void __XComm_DSPSwitchONEventHandler([In] bool F1, [In, Out] ref bool F2, [In, Out] ref bool F3, [In, Out] ref bool F4, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

    [ComVisible(false)]
    public delegate void __XComm_DSPSwitchStatusEventHandler([In] bool F1, [In, Out] ref bool F2, [In, Out] ref bool F3, [In, Out] ref bool F4, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Mode, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

    [ComVisible(false)]
    public delegate void __XComm_HPAccessStatusEventHandler([In] int MasterIO, [In, Out] ref int SlaveIO, [In, Out] ref AccessStatus Flag, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

    [ComVisible(false)]
    public delegate void __XComm_HPDspStatusEventHandler([In] int MasterIO, [In, Out] ref int SlaveIO, [In, Out] ref short Page, [In, Out] ref bool F1, [In, Out] ref bool F2, [In, Out] ref bool F3, [In, Out] ref bool F4, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

    /// <summary>
    /// V_Address and Ind are ints here, not shorts. The hour and date arrive as separate BStr
    /// strings, and EndCard is a by-reference bool.
    /// </summary>
    [ComVisible(false)]
    public delegate void __XComm_HPReadLogCardEventHandler([In] short Master, [In, Out] ref short Slave, [In, Out] ref int Card, [In, Out] ref int Data, [In, Out] ref int Status, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string xHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string xDate, [In, Out] ref bool EndCard, [In, Out] ref int V_Address, [In, Out] ref int Ind, [In, Out] ref short Srv);

    [ComVisible(false)]
    public delegate void __XComm_HPStatusAuxTermoRegEventHandler([In] int Master, [In, Out] ref int Slave, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

    /// <summary>
    /// Data is the only parameter, with no address, index or service fields. The HPStatusFull
    /// delegate below pairs the same Data array with that trio.
    /// </summary>
    [ComVisible(false)]
    public delegate void __XComm_HPStatusEventHandler([In, Out] ref Array Data);

    [ComVisible(false)]
    public delegate void __XComm_HPStatusFullEventHandler([In, Out] ref Array Data, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

    /// <summary>
    /// InCardA, InCardB, OutCardA and OutCardB have identical parameter lists, so one method can be
    /// bound to any of the four.
    /// </summary>
    [ComVisible(false)]
    public delegate void __XComm_InCardAEventHandler([In] int CodeImp, [In, Out] ref int NumCard, [In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DataScad, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In, Out] ref short Timeframes, [In, Out] ref int OptValue1, [In, Out] ref int Optvalue2, [In, Out] ref int V_Address, [In, Out] ref int Ind, [In, Out] ref short Srv);

    [ComVisible(false)]
    public delegate void __XComm_InCardBEventHandler([In] int CodeImp, [In, Out] ref int NumCard, [In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DataScad, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In, Out] ref short Timeframes, [In, Out] ref int OptValue1, [In, Out] ref int Optvalue2, [In, Out] ref int V_Address, [In, Out] ref int Ind, [In, Out] ref short Srv);

    [ComVisible(false)]
    public delegate void __XComm_IntrusionEventHandler([In] bool Status, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

    /// <summary>
    /// Unlike the others, this delegate has no by-value argument, and IR_Type is also a ref. There
    /// is no V_Address; only Ind and Srv follow the four codes.
    /// </summary>
    [ComVisible(false)]
    public delegate void __XComm_IRcodeEventHandler([In, Out] ref int IR_Type, [In, Out] ref int CodeA, [In, Out] ref int CodeB, [In, Out] ref int CodeC, [In, Out] ref int CodeD, [In, Out] ref short Ind, [In, Out] ref short Srv);

    [ComVisible(false)]
    public delegate void __XComm_MemoryDeletedEventHandler([In] int NCard, [In, Out] ref short Ind, [In, Out] ref short V_Address);

    [ComVisible(false)]
    public delegate void __XComm_MemoryStoredEventHandler([In] int NCard, [In, Out] ref short Ind, [In, Out] ref short V_Address);

    [ComVisible(false)]
    public delegate void __XComm_OutCardAEventHandler([In] int CodeImp, [In, Out] ref int NumCard, [In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DataScad, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In, Out] ref short Timeframes, [In, Out] ref int OptValue1, [In, Out] ref int Optvalue2, [In, Out] ref int V_Address, [In, Out] ref int Ind, [In, Out] ref short Srv);

    [ComVisible(false)]
    public delegate void __XComm_OutCardBEventHandler([In] int CodeImp, [In, Out] ref int NumCard, [In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DataScad, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In, Out] ref short Timeframes, [In, Out] ref int OptValue1, [In, Out] ref int Optvalue2, [In, Out] ref int V_Address, [In, Out] ref int Ind, [In, Out] ref short Srv);

    /// <summary>
    /// NPhone is an [In] BStr passed by value, so changes to it are not returned. TCard, Ind,
    /// V_Address and Srv are returned, in that order.
    /// </summary>
    [ComVisible(false)]
    public delegate void __XComm_PhoneDeletedEventHandler([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref int TCard, [In, Out] ref short Ind, [In, Out] ref short V_Address, [In, Out] ref short Srv);

    [ComVisible(false)]
    public delegate void __XComm_PhoneStoredEventHandler([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref int TCard, [In, Out] ref short Ind, [In, Out] ref short V_Address, [In, Out] ref short Srv);

    /// <summary>
    /// Value is read-only, while the Alarm and FaultSensor flags are by-reference bools ahead of
    /// the usual trio.
    /// </summary>
    [ComVisible(false)]
    public delegate void __XComm_ReadAIRQualityEventHandler([In] int Value, [In, Out] ref bool Alarm, [In, Out] ref bool FaultSensor, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

    /// <summary>
    /// The card number arrives as a string here, not as the int NCard used by the card stored and
    /// deleted delegates. The trailing order is Ind, V_Address, Srv.
    /// </summary>
    [ComVisible(false)]
    public delegate void __XComm_ReadBarCodeEventHandler([In, MarshalAs(UnmanagedType.BStr)] string NCard, [In, Out] ref short Ind, [In, Out] ref short V_Address, [In, Out] ref short Srv);

    /// <summary>
    /// This matches the InCardA parameter list, except that CardError is inserted after NumCard.
    /// Every later argument therefore shifts one place, and a method written for InCardA cannot be
    /// bound here.
    /// </summary>
    [ComVisible(false)]
    public delegate void __XComm_ReadCardAEventHandler([In] int CodeImp, [In, Out] ref int NumCard, [In, Out] ref int CardError, [In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DataScad, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In, Out] ref short Timeframes, [In, Out] ref int OptValue1, [In, Out] ref int Optvalue2, [In, Out] ref int V_Address, [In, Out] ref int Ind, [In, Out] ref short Srv);
}
