/*
 * Declares void delegate types whose parameters carry COM interop marshaling attributes, so a
 * callback matching one of them can exchange data with unmanaged callers. Because every delegate
 * returns void, any answer a handler gives back travels only through its ref parameters, which are
 * marked both In and Out so the value is marshaled in and then copied back after the call. Strings
 * are marked as BSTR, and object parameters are marked as VARIANT. A handler must match its
 * delegate's parameter types and positions exactly, including whether each integer is short or
 * int.
 */
namespace Drive_Xcomm {
    using System;
    
    
    /// <summary>
    /// Hidden from COM type export by ComVisible(false), so it is usable only from managed code.
    /// Unlike most delegates here, V_Address and Ind are int rather than short, so a method written
    /// for a short-based delegate cannot be reused. DataScad and HourScad are BSTR strings the
    /// handler may replace.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void __XComm_ReadCardBEventHandler([System.Runtime.InteropServices.In()] int CodeImp, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int NumCard, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CardError, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short level, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string DataScad, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string HourScad, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Timeframes, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int OptValue1, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int Optvalue2, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int V_Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Takes NCard by value. Ind and V_Address are short and come before EndCard. EndCard is a ref
    /// bool, so the handler's assignment is what the caller reads back after invocation.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void __XComm_ReadCardEventHandler([System.Runtime.InteropServices.In()] int NCard, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short V_Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool EndCard);
    
    /// <summary>
    /// CodeTag is a double, so integer codes up to 2^53 (9007199254740992) arrive exactly. Beyond
    /// that, neighbouring integers can collapse to the same value. Only Ind and Srv flow back.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void __XComm_ReadCardTVEventHandler([System.Runtime.InteropServices.In()] double CodeTag, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Register is in-only. Value, Ind, V_Address and Srv are all short, so a handler assigning
    /// from an int needs a cast. Under unchecked conversion, 40000 becomes -25536.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void __XComm_ReadDimmerEventHandler([System.Runtime.InteropServices.In()] short Register, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short V_Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Msg is an object marshaled as a VARIANT and passed by value, so a handler can inspect it but
    /// cannot hand back a replacement. The order here is V_Address then Ind, the reverse of the
    /// card and dimmer delegates above.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void __XComm_ReadLogPhonePassEventHandler([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Msg, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short V_Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Both outputs are int, unlike the short outputs of most other delegates. There is no Srv
    /// parameter, so a handler has only V_Address and Ind to return.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void __XComm_ReadNumTransitionsEventHandler([System.Runtime.InteropServices.In()] int NumTrans, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int V_Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int Ind);
    
    /// <summary>
    /// NPhone is an in-only BSTR string, and Master is an in-only short. EndPhone is a ref bool
    /// returned together with the short Ind, V_Address and Srv values.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void __XComm_ReadPhoneEventHandler([System.Runtime.InteropServices.In()] short Master, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short V_Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool EndPhone);
    
    /// <summary>
    /// RemoteIP is a ref object marshaled as a VARIANT. The handler can therefore replace the whole
    /// value, and the caller receives whatever object it assigns.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void __XComm_RemoteCardDelayedEventHandler([System.Runtime.InteropServices.In()] int NCard, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short V_Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object RemoteIP);
    
    /// <summary>
    /// The smallest signature here: Ind is in-only and only Srv is passed back. Code that expects
    /// Ind to be writable, as in the other delegates, will not compile against this one.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void __XComm_RemovedCardTVEventHandler([System.Runtime.InteropServices.In()] short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// V_Address arrives in-only here, while the other delegates pass it by ref. Only Ind and Srv
    /// can be changed by the handler.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void __XComm_ResetButtonDSPEventHandler([System.Runtime.InteropServices.In()] short V_Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Phone is an in-only BSTR string. The three short outputs follow the V_Address, Ind, Srv
    /// order that the status and zone delegates below also use.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void __XComm_RingEventHandler([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Phone, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short V_Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Status is an in-only bool. As in every other delegate, when several methods are combined
    /// into one multicast instance, each later method receives the ref values left by the previous
    /// one.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void __XComm_SOSalarmEventHandler([System.Runtime.InteropServices.In()] bool Status, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short V_Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// MasterIO is in-only. Zone and Value can both be rewritten by the handler, and Value is an
    /// int while Zone is a short.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void __XComm_StatusAudioZoneEventHandler([System.Runtime.InteropServices.In()] int MasterIO, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Zone, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short V_Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Data is an in-only BSTR string. Its shape, one string followed by V_Address, Ind and Srv,
    /// matches the sub-watchdog delegate below, but the two are distinct delegate types.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void __XComm_StatusAuxEventHandler([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Data, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short V_Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Status, StatusBallastL1 and StatusBallastL2 are ref System.Array parameters. A handler may
    /// fill the arrays it receives or assign new ones, and in either case the caller sees the
    /// result after the call.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void __XComm_StatusDALIEventHandler([System.Runtime.InteropServices.In()] int MasterIO, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int SlaveIO, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref System.Array Status, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref System.Array StatusBallastL1, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref System.Array StatusBallastL2, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short V_Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// After the in-only MasterIO, five int values (SlaveIO, Flag, Flag2, Flag3, SignalLevel) can
    /// be rewritten. These are followed by the usual three short values.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void __XComm_StatusGSMEventHandler([System.Runtime.InteropServices.In()] int MasterIO, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int SlaveIO, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int Flag, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int Flag2, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int Flag3, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int SignalLevel, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short V_Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Ballast is a ref System.Array, so the handler can replace the array reference itself.
    /// SlaveIO is an int that also flows back.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void __XComm_StatusOnOffDALIEventHandler([System.Runtime.InteropServices.In()] int MasterIO, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int SlaveIO, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref System.Array Ballast, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short V_Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Data is in-only here. Contrast the watchdog delegate that follows, where the string is
    /// passed by ref and can be replaced.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void __XComm_SubWatchdogHotelEventHandler([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Data, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short V_Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Status is an in-only bool. Data is a ref BSTR string, so the caller reads back whatever
    /// string the handler leaves in it, together with the three short values.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void __XComm_WatchdogEventHandler([System.Runtime.InteropServices.In()] bool Status, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short V_Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Msg is an in-only BSTR string. The only outputs are the int values Code and XSCode, and
    /// there are no V_Address, Ind or Srv parameters.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void __XComm_XCommRXEventHandler([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int Code, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int XSCode);
    
    /// <summary>
    /// Value is a ref System.Array the handler can fill or replace. Apart from that parameter's
    /// type, the signature matches the string-based zone delegate that follows.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void __XComm_ZoneEventEventHandler([System.Runtime.InteropServices.In()] short Zone, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref System.Array Value, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short V_Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
    /// <summary>
    /// Matches the array-based zone delegate, except that the zone data travels as a ref BSTR
    /// string named values. A method written for one of the two cannot be used for the other.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void __XComm_ZoneEventSTREventHandler([System.Runtime.InteropServices.In()] short Zone, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string values, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short V_Address, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
}
