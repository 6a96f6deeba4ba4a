/*
 * Defines the control's COM event contract and its .NET form. __XComm is the dispatch interface
 * the control fires into. __XComm_Event turns its four notifications into .NET events, and the
 * partial __XComm_EventProvider implements those events by forwarding each add and remove to its
 * add_ and remove_ methods. Those methods advise one __XComm_SinkHelper per handler, and the
 * helper calls the handler through one of the delegate types at the end, whose parameter shapes
 * match the interface methods.
 */
namespace XC_NET
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Dispatch-only source interface of the control's four events. The Guid is the one
    /// __XComm_EventProvider looks up. XCommRX, ReadCardRecorder and AdditionalData carry the
    /// DispIds of the Drive_Xcomm.__XComm events of the same name; XServerFault has none there.
    /// </summary>
    [Guid("5704D9B6-E726-4F6E-97B6-56F278AC6DD2"), InterfaceType((short) 2), ComImport, TypeLibType((short) 0x1090)]
    public interface __XComm
    {
        /// <summary>
        /// Code, Srv and XSCode are by reference, so a handler can hand values back to the source.
        /// </summary>
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        void XCommRX([MarshalAs(UnmanagedType.BStr), In] string Msg, [MarshalAs(UnmanagedType.I4), In, Out] ref int Code, [MarshalAs(UnmanagedType.I2), In, Out] ref short Srv, [MarshalAs(UnmanagedType.I4), In, Out] ref int XSCode);
        /// <summary>
        /// The only event without a DispId attribute, so its dispatch identifier is left to the
        /// runtime rather than fixed like the other three.
        /// </summary>
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall)]
        void XServerFault();
        /// <summary>
        /// CodeImp is passed in only; CardNum, level and both strings are by reference, and the two
        /// integers have no MarshalAs, so they use the default I4 and I2.
        /// </summary>
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(0x24)]
        void ReadCardRecorder([In] int CodeImp, [In, Out] ref int CardNum, [In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string HourScad);
        /// <summary>
        /// Code is the only in-only argument; if a handler reassigns any of the five strings, the
        /// new value returns to the source.
        /// </summary>
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(0x25)]
        void AdditionalData([In] int Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data3, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data4, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data5);
    }

    /// <summary>
    /// The .NET events of __XComm; __XComm_EventProvider serves them through the control's
    /// connection point.
    /// </summary>
    [ComEventInterface(typeof(__XComm), typeof(__XComm_EventProvider))]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ComVisible(false)]
    public interface __XComm_Event
    {
        /// <summary>
        /// A subscription to any of these gets its own connection-point advisory, not one shared
        /// per event.
        /// </summary>
        event __XComm_XCommRXEventHandler XCommRX;
        event __XComm_XServerFaultEventHandler XServerFault;
        event __XComm_ReadCardRecorderEventHandler ReadCardRecorder;
        event __XComm_AdditionalDataEventHandler AdditionalData;
    }

    internal sealed partial class __XComm_EventProvider
    {
        /// <summary>
        /// These explicit implementations only forward to the public add_ and remove_ methods,
        /// which do the locking and the Advise and Unadvise calls.
        /// </summary>
        event __XComm_XCommRXEventHandler __XComm_Event.XCommRX { add { this.add_XCommRX(value); } remove { this.remove_XCommRX(value); } }
        event __XComm_XServerFaultEventHandler __XComm_Event.XServerFault { add { this.add_XServerFault(value); } remove { this.remove_XServerFault(value); } }
        event __XComm_ReadCardRecorderEventHandler __XComm_Event.ReadCardRecorder { add { this.add_ReadCardRecorder(value); } remove { this.remove_ReadCardRecorder(value); } }
        event __XComm_AdditionalDataEventHandler __XComm_Event.AdditionalData { add { this.add_AdditionalData(value); } remove { this.remove_AdditionalData(value); } }
    }

    /// <summary>
    /// Each delegate keeps the parameter order and by-reference shape of its __XComm method,
    /// because __XComm_SinkHelper passes its arguments straight through, ref arguments included.
    /// </summary>
    [ComVisible(false)]
    public delegate void __XComm_XCommRXEventHandler([In] [MarshalAs(UnmanagedType.BStr)] string Msg, [In] [Out] ref int Code, [In] [Out] ref short Srv, [In] [Out] ref int XSCode);

    [ComVisible(false)]
    public delegate void __XComm_XServerFaultEventHandler();

    [ComVisible(false)]
    public delegate void __XComm_ReadCardRecorderEventHandler([In] int CodeImp, [In] [Out] ref int CardNum, [In] [Out] ref short level, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string HourScad);

    [ComVisible(false)]
    public delegate void __XComm_AdditionalDataEventHandler([In] int Code, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Data1, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Data2, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Data3, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Data4, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Data5);
}
