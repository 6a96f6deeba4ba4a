/*
 * Declares delegate types for part of the control's events. Each parameter list must match, in
 * order, type and width, the arguments the control passes for that event, because handlers of
 * these types are what the event provider binds to the control. Strings cross as BSTRs. A leading
 * input value is passed by value, and most later parameters are [In, Out] ref, so a handler
 * receives them and may assign them. Changing a width here, for example int to short, breaks the
 * match with the control's event method.
 */
namespace Drive_Xcomm
{
    using System;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The handlers of the __XComm events that the other two __XComm_EventHandlers files do not
    /// declare. Each parameter list is that of the __XComm method of the same name; like the others
    /// they are ComVisible(false), the managed side of the COM event sink only.
    /// </summary>
    [ComVisible(false)]
    public delegate void __XComm_AdditionalDataEventHandler([In] int Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data3, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data4, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data5);

    /// <summary>
    /// CardInserted mixes widths: level is a 16-bit short, while Data1 and Data2 are 32-bit ints.
    /// The date and hour arrive as two separate strings.
    /// </summary>
    [ComVisible(false)]
    public delegate void __XComm_CardInsertedEventHandler([In] int NumCard, [In, Out] ref short level, [In, Out] ref int Data1, [In, Out] ref int Data2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string xDate, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string xHour);

    /// <summary>
    /// NameDrive is passed by value with no ref, so any value assigned to it inside the handler
    /// stays inside the handler.
    /// </summary>
    [ComVisible(false)]
    public delegate void __XComm_ElectronTerminateEventHandler([In, MarshalAs(UnmanagedType.BStr)] string NameDrive);

    /// <summary>
    /// Ind and Srv are ref shorts here, as in PlayerMsg and ReadBand. ReadLogCard and ReadLogGsm
    /// carry Ind as an int instead, so widths must be copied per event, not assumed.
    /// </summary>
    [ComVisible(false)]
    public delegate void __XComm_FireEventEventHandler([In] int Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Ind, [In, Out] ref short Srv);

    [ComVisible(false)]
    public delegate void __XComm_MailMessageEventHandler([In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg);

    [ComVisible(false)]
    public delegate void __XComm_PlayerMsgEventHandler([In] short Id_Player, [In, Out] ref short CodeMsg, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv);

    /// <summary>
    /// ReadBand carries the start and stop hours as strings and V_Address as a short.
    /// ReadBandPhonePass below splits hour and minute into four separate strings.
    /// </summary>
    [ComVisible(false)]
    public delegate void __XComm_ReadBandEventHandler([In] int MasterIO, [In, Out] ref int SlaveIO, [In, Out] ref short Band, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

    [ComVisible(false)]
    public delegate void __XComm_ReadBandPhonePassEventHandler([In] int MasterIO, [In, Out] ref short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

    [ComVisible(false)]
    public delegate void __XComm_ReadCardRecorderEventHandler([In] int CodeImp, [In, Out] ref int CardNum, [In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string HourScad);

    /// <summary>
    /// ReadLogCard takes V_Address and Ind as ints but Srv as a short, and EndCard as a ref bool.
    /// ReadLogCassaforte below uses shorts for V_Address, Ind and Srv alike.
    /// </summary>
    [ComVisible(false)]
    public delegate void __XComm_ReadLogCardEventHandler([In] int Card, [In, Out] ref int Status, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string xHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string xDate, [In, Out] ref bool EndCard, [In, Out] ref int V_Address, [In, Out] ref int Ind, [In, Out] ref short Srv);

    [ComVisible(false)]
    public delegate void __XComm_ReadLogCassaforteEventHandler([In] int Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string LogCode, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Log, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string xHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string xDate, [In, Out] ref bool EndLog, [In, Out] ref short V_Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

    /// <summary>
    /// ReadLogGsm's first parameter, xEvent, is an input string rather than a number, and V_Address
    /// and Ind are ints.
    /// </summary>
    [ComVisible(false)]
    public delegate void __XComm_ReadLogGsmEventHandler([In, MarshalAs(UnmanagedType.BStr)] string xEvent, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string xCode, [In, Out] ref short NumMsg, [In, Out] ref short NumPhone, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string xHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string xDate, [In, Out] ref int V_Address, [In, Out] ref int Ind, [In, Out] ref short Srv);

    [ComVisible(false)]
    public delegate void __XComm_ReadPasswordEventHandler([In, MarshalAs(UnmanagedType.BStr)] string Pass);

    [ComVisible(false)]
    public delegate void __XComm_ReadSMSEventHandler([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg);

    /// <summary>
    /// IP is input only, while Port and Msg are ref and may be assigned by the handler.
    /// </summary>
    [ComVisible(false)]
    public delegate void __XComm_ReadSocketEventHandler([In, MarshalAs(UnmanagedType.BStr)] string IP, [In, Out] ref int Port, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg);

    [ComVisible(false)]
    public delegate void __XComm_SMSCommandLevel2EventHandler([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg);

    [ComVisible(false)]
    public delegate void __XComm_SMSCommandLevel3EventHandler([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg);

    [ComVisible(false)]
    public delegate void __XComm_VideoMotionAlarmEventHandler([In, MarshalAs(UnmanagedType.BStr)] string HostIP, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string hostname, [In, Out] ref short Srv);

    /// <summary>
    /// XCSmsStatus, like MailMessage, has no by-value parameter: PhoneNumber, NodeAddress and Msg
    /// are all [In, Out] ref.
    /// </summary>
    [ComVisible(false)]
    public delegate void __XComm_XCSmsStatusEventHandler([In, Out, MarshalAs(UnmanagedType.BStr)] ref string PhoneNumber, [In, Out] ref int NodeAddress, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg);

    /// <summary>
    /// XCommFault, like ElectronTerminate and ReadPassword, passes a single string in by value.
    /// </summary>
    [ComVisible(false)]
    public delegate void __XComm_XCommFaultEventHandler([In, MarshalAs(UnmanagedType.BStr)] string Msg);
}
