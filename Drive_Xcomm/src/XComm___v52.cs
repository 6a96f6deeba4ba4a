/*
 * Gives managed code a typed, early-bound view of an existing COM object: each method has no body,
 * and the runtime forwards every call through the object's runtime callable wrapper to the
 * component. On each call, strings are converted to BSTRs, bool to VARIANT_BOOL, `object` returns
 * are unpacked from VARIANTs, and every `ref` argument is passed by pointer so the component can
 * overwrite it and the new value is copied back to the caller. Most members share the same
 * argument shape: a leading selector or address, by-reference `Ind` and `Srv` (or `Svr`) shorts,
 * and often a trailing `Pwr` string. No state is kept on the managed side; all of it lives in the
 * COM object. The interface is dual, so the order in which members are declared fixes the vtable
 * slots the calls rely on.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace Drive_Xcomm
{
    /// <summary>
    /// `ComImport` with this `Guid` makes a cast of a COM object to this interface issue
    /// QueryInterface for exactly this IID, and the cast fails with InvalidCastException if the
    /// object does not answer it. No `InterfaceType` attribute is given, so the runtime treats the
    /// interface as dual. Methods then take vtable slots after the IDispatch ones, in declaration
    /// order. Inserting, removing or reordering members, including the getter and setter below,
    /// shifts every later slot and sends calls to the wrong native method. `FHidden` only marks the
    /// type as hidden in type-library browsers.
    /// </summary>
    [ComImport]
    [Guid("EAB2C289-054A-4E66-9085-6D5AD7271C98")]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface XComm___v52
    {
        /// <summary>
        /// The getter and setter share one dispatch id; late-bound callers tell them apart by
        /// invoke kind (get versus put). In the vtable they take two consecutive slots, in the
        /// order written, getter first. The value crosses as a VARIANT_BOOL, where any nonzero
        /// value reads back as true.
        /// </summary>
        [DispId(1745027072)]
        bool DisabledServer { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745027072)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1745027072)] [param: In] set; }

        /// <summary>
        /// Because this is a COM import interface, C# callers may leave out the `ref` keyword on
        /// these arguments. The compiler then passes temporaries, and anything the component writes
        /// back into them is discarded. If the optional `Pwr` and `Delay` are omitted, the compiler
        /// supplies default values: null for the string and 0 for the short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809350)]
        void Enabled_Card([In] int NCard, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [Optional, MarshalAs(UnmanagedType.BStr), In, Out] ref string Pwr, [Optional, In, Out] ref short Delay);

        /// <summary>
        /// Takes `VAddress` as a 32-bit int, while `ReadNumTransAux` takes a short of the same
        /// name. Each declared width must match the component's own signature, or the arguments
        /// after it are read from the wrong place.
        /// </summary>
        [DispId(1610809351)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadCard([In] int VAddress, [In, Out] ref short Svr, [Optional, MarshalAs(UnmanagedType.BStr), In, Out] ref string Pwr);

        /// <summary>
        /// Returns the component's VARIANT_BOOL converted to bool. Nothing in this declaration says
        /// what a false result means for the connection.
        /// </summary>
        [DispId(1610809352)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ConnectSRV();

        /// <summary>
        /// Takes no arguments and returns bool the same way as `ConnectSRV`.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809353)]
        bool ConnectWS();

        /// <summary>
        /// The destination is passed by value, so the component cannot change the caller's string,
        /// but `Msg`, `Srv` and `Pwr` go by reference and may come back altered. `Pwr` is required
        /// here, unlike the optional `Pwr` on many other members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809359)]
        void Send_SMS([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same argument shape and by-reference rules as `Send_SMS`, with the destination in
        /// `Address`.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809360)]
        void Send_E_Mail([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same shape as `Send_SMS`. Because only the order and types of parameters reach the
        /// component, renaming a parameter affects C# named-argument call sites only.
        /// </summary>
        [DispId(1610809361)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Send_Fax([In, MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// The return value is a VARIANT unpacked into `object`, so its run-time type depends on
        /// the variant type the component sets. Callers must test the type before casting. If the
        /// optional `Voice` is omitted, 0 is passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809367)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object LocalVoice([In, MarshalAs(UnmanagedType.BStr)] string Msg, [Optional, In, Out] ref short Voice);

        /// <summary>
        /// Returns a VARIANT-backed `object` in the same way as `LocalVoice` and has the same
        /// optional `Voice` argument.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(1610809368)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object VoiceOnTheNet([In, MarshalAs(UnmanagedType.BStr)] string Msg, [Optional, In, Out] ref short Voice);

        /// <summary>
        /// `Port` is a by-reference int and `Msg` a by-reference string, so both may be changed by
        /// the call. The result is a VARIANT-backed `object` whose type is known only at run time.
        /// </summary>
        [DispId(1610809375)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object WriteSocket([In, MarshalAs(UnmanagedType.BStr)] string IP, [In, Out] ref int Port, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [Optional, In, Out] ref short Srv);

        /// <summary>
        /// The returned BSTR is copied into a managed string, and the interop marshaler then frees
        /// the native BSTR. Callers therefore never release it themselves.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809382)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SendPassword([In, MarshalAs(UnmanagedType.BStr)] string Pass);

        /// <summary>
        /// Both arguments are 16-bit here. `VAddress` is by value, and only `Srv` can be written
        /// back.
        /// </summary>
        [DispId(1610809389)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadNumTransAux([In] short VAddress, [In, Out] ref short Srv);

        /// <summary>
        /// `Srv` is a 32-bit int here, where most members use a short. A caller passing a short
        /// variable by `ref` will not compile against this signature.
        /// </summary>
        [DispId(1610809390)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadLogCard([In] int VAddress, [In, Out] ref int Srv);

        /// <summary>
        /// Takes int `VAddress` and int `Srv` like `ReadLogCard`, plus a required by-reference
        /// `Pwr` string.
        /// </summary>
        [DispId(1610809391)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteAllMemoryAux([In] int VAddress, [In, Out] ref int Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes no arguments and returns a 16-bit value straight from the component.
        /// </summary>
        [DispId(1610809399)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short MaxSrv();

        /// <summary>
        /// Same shape as `MaxSrv`: no arguments, and a short result.
        /// </summary>
        [DispId(1610809400)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short MaxPlc();

        /// <summary>
        /// Returns a 32-bit int. `Ind` is passed by value and `Srv` by reference.
        /// </summary>
        [DispId(1610809401)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int PlcType([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// This `Address`, `Ind`, `Srv`, then optional `Value` and `Code` pattern repeats through
        /// many register-style members below. The extra optional `ShortDt` passes false when
        /// omitted, and omitted strings are passed as null.
        /// </summary>
        [DispId(1610809402)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int DT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out] ref bool ShortDt, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// `Address` is a 16-bit number rather than a string. The result comes back as a BSTR
        /// converted to a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809403)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK0([In] short Address, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// `Address` is the only by-value argument; `Ind` and `Srv` are by reference. The result is
        /// a VARIANT_BOOL read as bool.
        /// </summary>
        [DispId(1610809406)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool PLC_IN([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Same signature as `PLC_IN`, so the two can be swapped at a call site without a compile
        /// error. The vtable slot decides which one runs.
        /// </summary>
        [DispId(1610809407)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool PLC_OUT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// If the optional `Value` and `Code` are omitted, null strings are passed. A caller that
        /// needs to see text written back must pass its own variables by `ref`.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809410)]
        bool WR([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Same arguments as `WR`, but the result is a 32-bit int instead of a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809411)]
        int SV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Takes only the address and the two by-reference shorts, and returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809412)]
        int EV([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Unlike `WK0`, there is no `Srv` argument, so the numeric address is followed directly by
        /// the optional strings.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809413)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string WK1([In] short Address, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Same shape as `PLC_IN`: a string address and two by-reference shorts, returning bool.
        /// </summary>
        [DispId(1610809414)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool MX([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Same shape as `WR`, including the optional `Value` and `Code` strings.
        /// </summary>
        [DispId(1610809415)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool MY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Takes a short address by value where the neighbouring members take a string.
        /// </summary>
        [DispId(1610809416)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool IH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Like `IH`, but with the optional `Value` and `Code` strings added.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809417)]
        bool OH([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);

        [DispId(1610809420)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool WL([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Same argument list as `DT`, including the optional `ShortDt` flag, and also returns an
        /// int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809421)]
        int LDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out] ref bool ShortDt, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// `Ind` is passed by value here, so only `Srv` and the optional strings can be written
        /// back.
        /// </summary>
        [DispId(1610809422)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool K0([In] short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Same as `K0` but without `Srv`.
        /// </summary>
        [DispId(1610809423)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool K1([In] short Ind, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// `Point` is passed by value, and the result comes back as a managed string copied from a
        /// BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809439)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DataPoint([In, MarshalAs(UnmanagedType.BStr)] string Point, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Takes one by-value string and returns a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809455)]
        string Send_Log([In, MarshalAs(UnmanagedType.BStr)] string Msg);

        /// <summary>
        /// Same parameterless, short-returning shape as `MaxSrv` and `MaxPlc`.
        /// </summary>
        [DispId(1610809463)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short MaxEny();

        /// <summary>
        /// Returns a string. `Ind` is by value and `Srv` by reference.
        /// </summary>
        [DispId(1610809472)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string EnergyData([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// The by-value string comes first here, and `Ind` is by reference, unlike in `EnergyData`.
        /// </summary>
        [DispId(1610809473)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string AuxEnergy([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Takes a 16-bit address and returns a 16-bit value. `VirtualAddress` below goes the other
        /// way, from a short argument to an int result.
        /// </summary>
        [DispId(1610809474)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short CPU_Address([In] short Address, [In, Out] ref short Srv);

        /// <summary>
        /// The four leading strings after `Num_card` are required and by reference. Only `XData1`
        /// and `XData2` may be omitted, in which case null is passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809482)]
        short Local_card([In, MarshalAs(UnmanagedType.BStr)] string Num_card, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Ora, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string XData1, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string XData2);

        /// <summary>
        /// Same shape as `Set_Band`: a by-value index, two by-reference strings, a by-reference
        /// address, `Svr`, and an optional `Pwr`.
        /// </summary>
        [DispId(1610809483)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Fasce([In] short Num_Fascia, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Fine, [In, Out] ref short Address, [In, Out] ref short Svr, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// `Code` is a 32-bit value passed by value; the optional `Data` string is passed as null
        /// when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809491)]
        void Busy([In] int Code, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data);

        /// <summary>
        /// Only the file-name string is required. If the optional `Srv` is omitted, 0 is passed.
        /// </summary>
        [DispId(1610809492)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FrameCapture([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [Optional, In, Out] ref short Srv);

        /// <summary>
        /// Here the file name is by reference, so the component may replace it, and `TimeRecorder`
        /// is passed by value.
        /// </summary>
        [DispId(1610809493)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void VideoCapture([In] short TimeRecorder, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [Optional, In, Out] ref short Srv);

        /// <summary>
        /// Takes a by-value short. An omitted `Srv` becomes 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809494)]
        void SetUpperLimit([In] short Value, [Optional, In, Out] ref short Srv);

        /// <summary>
        /// Mirrors `SetUpperLimit` argument for argument.
        /// </summary>
        [DispId(1610809495)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetLowerLimit([In] short Value, [Optional, In, Out] ref short Srv);

        /// <summary>
        /// `Destination` is a 32-bit int passed by value, and the file name is by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809496)]
        void MyVideo([In] int Destination, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NameFile, [Optional, In, Out] ref short Srv);

        /// <summary>
        /// Converts a short argument into an int result. `VirtualCpu_Address` takes the same input
        /// plus `Master` and `Node`.
        /// </summary>
        [DispId(1610809502)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int VirtualAddress([In] short CPU_Address, [In, Out] ref short Srv);

        /// <summary>
        /// Returns a single-precision float, so any fractional result keeps only about seven
        /// significant digits.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809507)]
        float TaskTime([In] int Process, [In, Out] ref short Srv);

        /// <summary>
        /// Takes one command string and returns a string. `SysCnfAux` and `SysCnfPlc` add an
        /// optional by-reference `Value`.
        /// </summary>
        [DispId(1610809508)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnf([In, MarshalAs(UnmanagedType.BStr)] string Command);

        /// <summary>
        /// Returns a string. The address is by value, while `Ind` and `Srv` are by reference.
        /// </summary>
        [DispId(1610809521)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MSV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Like `MSV`, with the optional `Value` and `Code` strings added.
        /// </summary>
        [DispId(1610809522)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MEV([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// `Pwr` is required here and passed by reference.
        /// </summary>
        [DispId(1610809530)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetInput([In] short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// `ValueLed` is by value, while `ValueBuzzer` is by reference and may be changed by the
        /// call.
        /// </summary>
        [DispId(1610809538)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetLedPRX([In] short ValueLed, [In, Out] ref short ValueBuzzer, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Adds the input number ahead of the same `Ind`, `Srv` and required `Pwr` seen in
        /// `ResetInput`.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809546)]
        void ResetOneInput([In] short Num_Inp, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// The text `Value` is by value; `TimeOFF`, `Ind` and `Srv` are by reference, and `Pwr` is
        /// optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809554)]
        void WriteDSPBuzzer([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same argument list as `WriteDSPBuzzer`.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809555)]
        void WriteDSPBackLight([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short TimeOFF, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ten positional arguments cross in exactly this order. Swapping two shorts here compiles
        /// cleanly but hands the component the wrong values.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809556)]
        void DSPWriteMsg([In, MarshalAs(UnmanagedType.BStr)] string Msg, [In, Out] ref short Num_Line, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Only the first line text is by value; the second and third lines and all the mode and
        /// time shorts are by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809557)]
        void DSPWrite3Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Extends `DSPWrite3Msg` with a fourth by-reference line string, placed before the mode
        /// arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809558)]
        void DSPWrite4Msg([In, MarshalAs(UnmanagedType.BStr)] string MsgL1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In, Out] ref short LineMode, [In, Out] ref short BuzzMode, [In, Out] ref short BuzzTime, [In, Out] ref short LedMode, [In, Out] ref short LedTime, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// `Ind` is by value and `Srv` by reference, and `Pwr` is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809559)]
        void ReadDisplay([In] short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// `Button` is by value, and the rest follow the common `Ind`, `Srv`, optional `Pwr`
        /// pattern.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809567)]
        void ResetButtonDSP([In] short Button, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same shape as `SysCnfPlc`: a by-value command and an optional by-reference `Value`,
        /// which is null when omitted.
        /// </summary>
        [DispId(1610809584)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string SysCnfAux([In, MarshalAs(UnmanagedType.BStr)] string Command, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809585)]
        string SysCnfPlc([In, MarshalAs(UnmanagedType.BStr)] string Command, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// The only member that takes a single by-value string and returns nothing.
        /// </summary>
        [DispId(1610809586)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ProcessName([In, MarshalAs(UnmanagedType.BStr)] string Name);

        /// <summary>
        /// The word of outputs is passed as a by-reference string, not as a number.
        /// </summary>
        [DispId(1610809594)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetAllOutput([In, Out, MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// `Code` is a 32-bit int by value, followed by the common by-reference shorts and two
        /// optional strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809595)]
        void SubCode([In] int Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// `Value` is a by-value short; `Pwr` is optional.
        /// </summary>
        [DispId(1610809596)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadLogCassaforte([In] short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Nine positional arguments mixing ints, shorts and strings, all but the first by
        /// reference. The optional `Data1` and `Data2` become 0 when omitted, and the result is a
        /// string.
        /// </summary>
        [DispId(1610809618)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string WriteCard([In] int CodeImp, [In, Out] ref int CardNum, [In, Out] ref short level, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In, Out] ref short Timeframes, [Optional, In, Out] ref int Data1, [Optional, In, Out] ref int Data2);

        /// <summary>
        /// `CodeA` and `LivA` are required, and the `CodeB` and `LivB` pair after `Pwr` is
        /// optional. Because these are positional, omitting `Pwr` while passing `CodeB` needs a
        /// named argument in C#.
        /// </summary>
        [DispId(1610809627)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteValidCode([In] int CodeA, [In, Out] ref short LivA, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Optional, In, Out] ref int CodeB, [Optional, In, Out] ref short LivB);

        /// <summary>
        /// Only `value1` and `value2` are required beyond the address. `Code` and `value3` through
        /// `Value8` each pass null when omitted, and the result is a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809638)]
        string MDT([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string value2, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string value3, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value4, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value5, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value6, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value7, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value8);

        /// <summary>
        /// `Value` is a 32-bit int by value here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809647)]
        void SetOutPrx([In] int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same signature as `WR` and `MY`. Only the vtable position tells these apart.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809662)]
        bool WY([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Returns an unsigned 8-bit byte decoded by the component from a string.
        /// </summary>
        [DispId(1610809671)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        byte ByteDecode([In, MarshalAs(UnmanagedType.BStr)] string CodeByte);

        /// <summary>
        /// The scene `Value` is passed by value as a string.
        /// </summary>
        [DispId(1610809680)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CommandScene([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes by-value `Ind` and by-reference `Srv`, and returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809681)]
        void ReadDimmer([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// `Register` is by value, and `Value` by reference, so the component may write back into
        /// it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809682)]
        void WriteDimmer([In] short Register, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes no arguments and returns nothing, so any failure can surface only as an HRESULT
        /// turned into a COMException.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809691)]
        void StartServer();

        /// <summary>
        /// Same empty signature as `StartServer`.
        /// </summary>
        [DispId(1610809692)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void StartWorkstation();

        /// <summary>
        /// The by-reference `ISActive` flag is written back as a VARIANT_BOOL converted to bool,
        /// alongside the int result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809693)]
        int SerchApp([In, MarshalAs(UnmanagedType.BStr)] string myName, [In, Out] ref bool ISActive);

        /// <summary>
        /// The form is marshaled as an IDispatch pointer. A managed object passed here is exposed
        /// to the component through a COM callable wrapper.
        /// </summary>
        [DispId(1610809719)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void LockMouse([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object lForm);

        /// <summary>
        /// Takes no arguments and returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809720)]
        void UnlockMouse();

        /// <summary>
        /// Returns bool. `Flag` is by value and the optional `Value` is null when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809737)]
        bool Ext_Process_Flag([In] short Flag, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Same shape as `WriteDSPSetting`: a by-value string, then `Ind`, `Srv` and an optional
        /// `Pwr`.
        /// </summary>
        [DispId(1610809746)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteEnabledCnfDSP([In, MarshalAs(UnmanagedType.BStr)] string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [DispId(1610809747)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteDSPSetting([In, MarshalAs(UnmanagedType.BStr)] string Code, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// `Id` is by reference, so the component may change the caller's value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809756)]
        void MultimediaPlayer([In, MarshalAs(UnmanagedType.BStr)] string Cmd, [In, Out] ref short Id, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// All four strings after `key` are by reference, and the result is a string.
        /// </summary>
        [DispId(1610809758)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IntSyswin([In] short key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string name2, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// `CounterIn1`, `CounterIn2` and `CounterIn3` share one signature and differ only in
        /// vtable slot and dispatch id.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809768)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string CounterIn1([In] short Ind, [In, Out] ref short Srv);

        [DispId(1610809769)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn2([In] short Ind, [In, Out] ref short Srv);

        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809770)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string CounterIn3([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Same arguments as the counter members, but returns nothing.
        /// </summary>
        [DispId(1610809771)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadCounter([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Takes no arguments and returns a string.
        /// </summary>
        [DispId(1610809772)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ObjVersion();

        /// <summary>
        /// Unlike a plain `[Optional]` string, `Value` declares an explicit default. A C# caller
        /// that omits it has that default compiled into its own call site, so changing it here does
        /// not affect callers until they are rebuilt.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809787)]
        int DTHP([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out] ref short NumReg, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Returns the `Flag` type, so the layout the component returns must match how `Flag` is
        /// declared.
        /// </summary>
        [DispId(1610809788)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        Flag HP_ReadIO([In] short Address, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// If `Value` is omitted, the compiler passes the declared default `"*"`. The four strings
        /// before it are required and by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809798)]
        string XML([In, MarshalAs(UnmanagedType.BStr)] string Registry, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Root, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string key, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Section, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string nameValue, [Optional, DefaultParameterValue("*"), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Returns a float. `Buffer` is a by-value int.
        /// </summary>
        [DispId(1610809817)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        float BufferCount([In] int Buffer, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// This is an ordinary C# optional parameter, so a call with no argument passes 10. That
        /// constant is compiled into each calling assembly.
        /// </summary>
        [DispId(1610809819)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CallFilter([In] int Pause = 10);

        /// <summary>
        /// `Index` is by value, and the rest follow the common by-reference pattern.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809830)]
        void ReadDaikinMode([In] short Index, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// `Value` is a required by-reference string. Here the component may write into it, while
        /// in `HP_WriteConfiguration` it also carries the caller's input.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809841)]
        void HP_ReadConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Same as `HP_ReadConfiguration`, plus a required `Pwr`.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809842)]
        void HP_WriteConfiguration([In] int Command, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// `DayWeek` is by value; `Master` and `Node` are by reference.
        /// </summary>
        [DispId(1610809843)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadChrono([In] short DayWeek, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Fifteen positional arguments. The eight hour shorts must stay in this order and sit
        /// between `Group` and `DayWeek`, or the component receives values in the wrong slots.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809844)]
        void HP_WriteChrono([In] short Master, [In, Out] ref short Node, [In, Out] ref short Group, [In, Out] ref short Hour1, [In, Out] ref short Hour2, [In, Out] ref short Hour3, [In, Out] ref short Hour4, [In, Out] ref short Hour5, [In, Out] ref short Hour6, [In, Out] ref short Hour7, [In, Out] ref short Hour8, [In, Out] ref short DayWeek, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// The by-reference `IS_Slave` crosses as a VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809845)]
        void ResetOneInputIO([In] short Num_Inp, [In, Out] ref short MasterIO, [In, Out] ref short SlaveIO, [In, Out] ref bool IS_Slave, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// `Mode` is an unsigned byte by value. If omitted, `Attended` passes false and `Pwr`
        /// passes its declared default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809856)]
        void DMX_SetValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Value, [In, Out] ref short Delay1, [In, Out] ref short Delay2, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out] ref bool Attended, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// `DMX_ReadValue` and `DMX_ReadDefaultValue` share this exact signature.
        /// </summary>
        [DispId(1610809857)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_ReadValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);

        [DispId(1610809858)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_ReadDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// `Value` is a by-reference byte, so it is limited to 0 to 255 in C#.
        /// </summary>
        [DispId(1610809859)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_WriteDefaultValue([In] byte Mode, [In, Out] ref short Channel, [In, Out] ref byte Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// `Ind` is by value and `Pwr` optional with a declared default.
        /// </summary>
        [DispId(1610809860)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_Reset([In] short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// `Ind` is a 32-bit int here, unlike the short `Ind` of most members.
        /// </summary>
        [DispId(1610809871)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same signature as `WriteValue`; `Data` is by reference, so it can carry the result back.
        /// </summary>
        [DispId(1610809872)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadValue([In] int XC_Code, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Data, [In, Out] ref int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Returns `Flag` from a 32-bit input, like `HP_ReadIO`.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809873)]
        Flag WordDecode([In] int WordValue);

        /// <summary>
        /// If `Master` is omitted, the compiler passes the declared default 5 at the call site.
        /// </summary>
        [DispId(1610809884)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_Phone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref int VAddress, [In, Out] ref short Svr, [Optional, DefaultParameterValue((short) 5), In, Out] ref short Master, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// `MasterHP` is a bool here, and false when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809885)]
        void DeleteGsmLog([In] int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Optional, In, Out] ref bool MasterHP);

        /// <summary>
        /// If `NumLog` is omitted, it passes the declared default 65535. This int is compiled into
        /// the caller, like every `DefaultParameterValue` in this interface.
        /// </summary>
        [DispId(1610809886)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadGsmLog([In] int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Optional, In, Out] ref bool MasterHP, [Optional, DefaultParameterValue(65535), In, Out] ref int NumLog);

        /// <summary>
        /// `MasterHP` is a short here, defaulting to 0, whereas `DeleteGsmLog` and `ReadGsmLog`
        /// declare it as bool.
        /// </summary>
        [DispId(1610809887)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CheckPhone([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue((short) 0), In, Out] ref short MasterHP);

        /// <summary>
        /// `Ind` is a by-value int, and `MasterHP` defaults to 0.
        /// </summary>
        [DispId(1610809888)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadPhone([In] int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue((short) 0), In, Out] ref short MasterHP);

        /// <summary>
        /// Same signature as `ReadPhone`.
        /// </summary>
        [DispId(1610809889)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteAllPhone([In] int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue((short) 0), In, Out] ref short MasterHP);

        /// <summary>
        /// All three trailing arguments are optional. An omitted `MyMonth` passes byte 0, and
        /// omitted strings pass null.
        /// </summary>
        [DispId(1610809890)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Log_Show([In, MarshalAs(UnmanagedType.BStr)] string NameFile, [Optional, In, Out] ref byte MyMonth, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string MyYear, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string RootData);

        /// <summary>
        /// Unlike `Send_SMS`, this adds `Ind` and makes `Pwr` required.
        /// </summary>
        [DispId(1610809898)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Send_SMS_HP([In, MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// `WordToInteger` and `IntegertoWord` both take and return a 32-bit int, so the compiler
        /// cannot catch one being called in place of the other.
        /// </summary>
        [DispId(1610809909)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int WordToInteger([In] int Valore);

        [DispId(1610809910)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int IntegertoWord([In] int Value);

        /// <summary>
        /// Like `Enabled_Phone`, with a by-reference `TimeFrame` inserted before `VAddress`.
        /// `Master` again defaults to 5.
        /// </summary>
        [DispId(1610809921)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_PhonePass([In, MarshalAs(UnmanagedType.BStr)] string NPhone, [In, Out] ref short Activity, [In, Out] ref short TimeFrame, [In, Out] ref int VAddress, [In, Out] ref short Svr, [Optional, DefaultParameterValue((short) 5), In, Out] ref short Master, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// `Ind` is a by-reference int here.
        /// </summary>
        [DispId(1610809932)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Band([In] short NBand, [In, Out] ref int Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same shape as `Set_Fasce`, with the same argument positions.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809933)]
        void Set_Band([In] short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out] ref short Address, [In, Out] ref short Svr, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// `Master` is by value, and `Line`, `Ballast` and `Value` are by reference.
        /// </summary>
        [DispId(1610809944)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_OnOff_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Identical to `DALI_OnOff_Ballast` except that `Group` takes the place of `Ballast`.
        /// </summary>
        [DispId(1610809945)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_OnOff_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref short Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// `level` and `Fade` are unsigned bytes by reference, so each ranges from 0 to 255.
        /// </summary>
        [DispId(1610809946)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Ballast([In] short Master, [In, Out] ref short Line, [In, Out] ref short Ballast, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Mirrors `DALI_Dimmer_Ballast` with `Group` in place of `Ballast`.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809947)]
        void DALI_Dimmer_Group([In] short Master, [In, Out] ref short Line, [In, Out] ref short Group, [In, Out] ref byte level, [In, Out] ref byte Fade, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Both scene arguments are `System.Array` values passed by reference, so the component may
        /// hand back different arrays.
        /// </summary>
        [DispId(1610809948)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DALI_Go_To_Scene([In] short Master, [In, Out] ref Array SceneL1, [In, Out] ref Array SceneL2, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes by-value `Ind` and by-reference `Srv`.
        /// </summary>
        [DispId(1610809949)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadStatusDALI([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Every argument is by reference, including `Master`, and `Cmd` is an int. In
        /// `SendFillPacked`, `Cmd` is a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809968)]
        string FillPacket([In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref bool PacWrite, [In, Out] ref int Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd);

        /// <summary>
        /// `Value` is a by-reference int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809979)]
        void Set_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// The read counterpart of `Set_Digital_AV`, without `Value` or `Pwr`.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809980)]
        void Read_Digital_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// Adds a by-reference `Command` short ahead of the int `Value`.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809981)]
        void Set_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref int Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// The read counterpart of `Set_Analog_AV`.
        /// </summary>
        [DispId(1610809982)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Analog_AV([In] short Master, [In, Out] ref short Zone, [In, Out] ref short Command, [In, Out] ref short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// `Scenery` is by reference.
        /// </summary>
        [DispId(1610809983)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Scenery_AV([In] short Master, [In, Out] ref short Scenery, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// The command list is a `System.Array` passed by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809984)]
        void IR_Command_AV([In] short Master, [In, Out] ref Array IR_Command, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes only `Master`, the two by-reference shorts, and the optional `Pwr`.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809995)]
        void Reset_AV([In] short Master, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Returns an int from a short address, with `Master` and `Node` also by reference.
        /// </summary>
        [DispId(1610810011)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int VirtualCpu_Address([In] short CPU_Address, [In, Out] ref short Master, [In, Out] ref short Node, [In, Out] ref short Srv);

        /// <summary>
        /// `Value` is optional but by value, so the component cannot change it. Only `Code` is
        /// written back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810014)]
        bool StandbySvr([Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr), In] string Value, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Takes by-value `Ind` and by-reference `Srv`.
        /// </summary>
        [DispId(1610810025)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Status([In] short Ind, [In, Out] ref short Srv);

        /// <summary>
        /// `Bit` is a by-reference byte and `Value` a by-reference bool, and the result is an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810041)]
        int WriteBit([In] int Register, [In, Out] ref byte Bit, [In, Out] ref bool Value, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// If `Pwr` is omitted, the compiler passes this member's own declared default string,
        /// which differs from the defaults on the neighbouring members.
        /// </summary>
        [DispId(1610810055)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SendFillPacked([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [In, Out] ref short Cmd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In, Out] ref bool SendWrite, [Optional, DefaultParameterValue("pippo"), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes `Master` by value and `Node` by reference, with an optional `Pwr`.
        /// </summary>
        [DispId(1610810066)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SendEnabled([In] short Master, [In, Out] ref short Node, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// `Attachment` declares a default, but `Pwr` after it does not, so an omitted `Pwr` passes
        /// null.
        /// </summary>
        [DispId(1610810084)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Service_Email([In, MarshalAs(UnmanagedType.BStr)] string Address, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Subject, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string Msg, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Attachment, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// `NBand` is by reference, unlike in `Read_Band`.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810095)]
        void Read_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Hours and minutes are passed as four separate by-reference strings, in start-then-stop
        /// order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810096)]
        void Set_BandPhonePass([In] short Master, [In, Out] ref short NBand, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In, Out] ref short Ind, [In, Out] ref short Srv, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Pwr);
    }
}
