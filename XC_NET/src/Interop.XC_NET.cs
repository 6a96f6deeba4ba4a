#pragma warning disable 1591

namespace XC_NET
{
    using System;

    using System.Runtime.CompilerServices;

    using System.Runtime.InteropServices;

    /// <summary>
    /// Default interface of the XC_NET control, with only the members that AxXC_NET.AxXComm and
    /// XC_Class.XCommNet call. The control's type library is not in the tree: each member has the
    /// shape and DispId of the Drive_Xcomm._XComm member of the same name; DOH and HP_SetOnOff have
    /// none there and carry no DispId. The interface id is this project's own.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [Guid("5D4F47CC-9227-4491-86B3-34EEF9E23019")]
    [ComImport()]
    public interface _XComm
    {

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030008)]
        bool ConnectSRV();


        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030009)]
        bool ConnectWS();


        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003002E)]
        void ReadLogCard(
            [In()] int VAddress,
            [In()] [Out()] ref int Srv);


        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030049)]
        bool OH(
            [In()] short Address,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Value,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Code);


        /// <summary>
        /// Same arguments as OH: address, ind, srv, then the value ("1" on, "0" off) and the code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool DOH(
            [In()] short Address,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Value,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Code);


        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030150)]
        void CommandScene(
            [MarshalAs(UnmanagedType.BStr)] [In()] string Value,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [Optional()] [In(), Out()] ref string Pwr);


        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003015B)]
        void StartServer();


        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003015C)]
        void StartWorkstation();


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


        /// <summary>
        /// Home automation output of one node, in the argument order of the other HP_ members:
        /// master, node, then OnOff (1 on, 0 off), ind, srv and the password.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_SetOnOff(
            [In()] short Master,
            [In()] [Out()] ref short Node,
            [In()] [Out()] ref short OnOff,
            [In()] [Out()] ref short Ind,
            [In()] [Out()] ref short Srv,
            [MarshalAs(UnmanagedType.BStr)] [In(), Out()] ref string Pwr);
    }

    /// <summary>
    /// Coclass interface of the control: its methods and its events.
    /// </summary>
    [ComImport()]
    [Guid("5D4F47CC-9227-4491-86B3-34EEF9E23019")]
    public interface XComm : _XComm, __XComm_Event
    {
    }
}
