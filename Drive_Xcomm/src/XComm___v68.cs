/*
 * Declares a COM interface through which managed code calls an external COM server. None of its
 * members has a managed body. The runtime queries the server object for the interface by the GUID
 * below and routes each call to it. [In] parameters travel one way only. [In][Out] ref parameters
 * are copied in and then back, so after a call the caller's variables hold whatever the server
 * left in them. Strings cross as BSTRs, bool as VARIANT_BOOL and object results as VARIANTs. Many
 * methods share a round-tripped Srv or Svr short and an optional Pwr string. The declaration order
 * and the DispIds together form the binding contract with the server.
 */
using System;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace Drive_Xcomm
{
    /// <summary>
    /// Hiding the interface in the type library only affects browsers and tools, not calls. No
    /// InterfaceType attribute is given, so the runtime treats the interface as dual and calls go
    /// through vtable slots. Those slots follow the seven inherited IUnknown and IDispatch slots in
    /// declaration order. Inserting, removing or reordering any member shifts every later slot, and
    /// calls then land on the wrong server method. The GUID is the IID requested when an object is
    /// cast to this interface; if the server does not answer to it, the cast throws
    /// InvalidCastException.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [Guid("AE556452-B339-4ABB-A476-C60224E3921C")]
    [ComImport]
    public interface XComm___v68
    {
        /// <summary>
        /// Get and set share one DispId, which IDispatch allows because late-bound callers pick the
        /// accessor through the invoke flags. Under vtable binding the two accessors take the first
        /// two slots after the inherited ones, so they must stay the first member.
        /// </summary>
        [DispId(1745027072)]
        bool DisabledServer
        {
            // The server's VARIANT_BOOL is converted so that 0 becomes false and any other value
            // true. PreserveSig is not set, so a failing HRESULT throws a COMException instead of
            // yielding a default value.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            get;
            // [param: In] applies to the setter's implicit value parameter: the new flag is sent
            // one way and nothing is copied back.
            [MethodImpl(MethodImplOptions.InternalCall), DispId(1745027072)]
            [param: In]
            set;
        }

        /// <summary>
        /// NCard goes in by value, while Activity, VAddress and Svr are round-tripped and hold the
        /// server's values afterwards. VAddress is a 32-bit int here, the same width that
        /// VirtualAddress returns. Pwr and Delay are optional, and C# lets callers of a ComImport
        /// interface pass these ref arguments without the ref keyword.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809350)]
        void Enabled_Card([In] int NCard, [In] [Out] ref short Activity, [In] [Out] ref int VAddress, [In] [Out] ref short Svr, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Optional, In, Out] ref short Delay);

        /// <summary>
        /// VAddress is sent one way. Svr and the optional Pwr come back through the caller's own
        /// variables, so reusing one Pwr variable across calls carries whatever the server wrote
        /// into the next call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809351)]
        void ReadCard([In] int VAddress, [In] [Out] ref short Svr, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// The result is the server's retval converted from VARIANT_BOOL. A failing HRESULT
        /// surfaces as an exception rather than as false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809352)]
        bool ConnectSRV();

        /// <summary>
        /// Same shape as ConnectSRV but with its own DispId and slot, so swapping the two
        /// declarations would swap which server method each name reaches.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809353)]
        bool ConnectWS();

        /// <summary>
        /// PhoneNumber is one-way, but Msg, Srv and Pwr are required ref parameters. Each must
        /// therefore be a writable variable, and each may hold different content on return.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809359)]
        void Send_SMS([In] [MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In] [Out] ref short Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same four-parameter shape as Send_SMS, with Address first. Because Msg is by ref, the
        /// caller's message variable can differ after the call if the server rewrites it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809360)]
        void Send_E_Mail([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In] [Out] ref short Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same shape again. Each in/out BSTR is converted into the call and converted back out, so
        /// a long Msg is copied in both directions.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809361)]
        void Send_Fax([In] [MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In] [Out] ref short Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// The object result is marshaled from a VARIANT. The runtime maps the VARIANT's type to a
        /// .NET type, so callers must test the returned object's type, and an empty VARIANT comes
        /// back as null. Voice is optional and round-tripped.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809367)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object LocalVoice([In] [MarshalAs(UnmanagedType.BStr)] string Msg, [Optional, In, Out] ref short Voice);

        /// <summary>
        /// Identical signature to LocalVoice. The two are told apart only by DispId and slot, so
        /// their relative order must be kept.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809368)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object VoiceOnTheNet([In] [MarshalAs(UnmanagedType.BStr)] string Msg, [Optional, In, Out] ref short Voice);

        /// <summary>
        /// IP is one-way and Port is a 32-bit int passed by ref: a port such as 8080 goes in, and
        /// the variable holds whatever the server leaves there. The object result is converted from
        /// a VARIANT, as for LocalVoice.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809375)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object WriteSocket([In] [MarshalAs(UnmanagedType.BStr)] string IP, [In] [Out] ref int Port, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [Optional, In, Out] ref short Srv);

        /// <summary>
        /// Pass travels one way, and the reply is a separate BSTR converted to a new string. A null
        /// Pass is sent as a null BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809382)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SendPassword([In] [MarshalAs(UnmanagedType.BStr)] string Pass);

        /// <summary>
        /// VAddress is short here, so only values from -32768 to 32767 fit. ReadLogCard and
        /// DeleteAllMemoryAux take the same-named parameter as int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809389)]
        void ReadNumTransAux([In] short VAddress, [In] [Out] ref short Srv);

        /// <summary>
        /// Srv is a 32-bit int in this method rather than the short used in most others, so a
        /// caller needs a separate int variable for it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809390)]
        void ReadLogCard([In] int VAddress, [In] [Out] ref int Srv);

        /// <summary>
        /// Srv is again an int, and Pwr is required rather than optional, so every call must supply
        /// a writable string variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809391)]
        void DeleteAllMemoryAux([In] int VAddress, [In] [Out] ref int Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes no arguments and returns a 16-bit value. Each call is a cross-boundary round trip,
        /// so a caller needing the value in a loop can read it once.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809399)]
        short MaxSrv();

        /// <summary>
        /// Same parameterless 16-bit shape as MaxSrv, with its own DispId and slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809400)]
        short MaxPlc();

        /// <summary>
        /// Ind is sent one way as a short and Srv is round-tripped. The 32-bit result is the
        /// server's retval, separate from Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809401)]
        int PlcType([In] short Ind, [In] [Out] ref short Srv);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809402)]
        int DT([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out] ref bool ShortDt, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Address is a one-way short, Srv is round-tripped, and Value and Code are optional in/out
        /// strings. The string result is a separate BSTR from the server.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809403)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK0([In] short Address, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Address is a one-way string, Ind and Srv are round-tripped shorts, and the bool result
        /// is converted from VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809406)]
        bool PLC_IN([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Identical signature to PLC_IN; only the DispId and vtable slot differ.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809407)]
        bool PLC_OUT([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809410)]
        bool WR([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809411)]
        int SV([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809412)]
        int EV([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Unlike WK0 this has no Srv parameter, so the only values copied back are the optional
        /// Value and Code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809413)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK1([In] short Address, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809414)]
        bool MX([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809415)]
        bool MY([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809416)]
        bool IH([In] short Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809417)]
        bool OH([In] short Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809420)]
        bool WL([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// ShortDt is an optional bool marshaled as VARIANT_BOOL and copied back along with Value
        /// and Code. The 32-bit result is returned apart from them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809421)]
        int LDT([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out] ref bool ShortDt, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809422)]
        bool K0([In] short Ind, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809423)]
        bool K1([In] short Ind, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Point is one-way, while Value and Code are optional in/out strings. The string result is
        /// a separate BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809439)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DataPoint([In] [MarshalAs(UnmanagedType.BStr)] string Point, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Msg is passed by value, so the server cannot change the caller's copy; only the returned
        /// string carries anything back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809455)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string Send_Log([In] [MarshalAs(UnmanagedType.BStr)] string Msg);

        /// <summary>
        /// Another parameterless 16-bit query, placed between the surrounding members and bound by
        /// its own slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809463)]
        short MaxEny();

        /// <summary>
        /// Ind is one-way here and Srv is round-tripped; the data comes back as a BSTR converted to
        /// string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809472)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EnergyData([In] short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Value is the one-way input and Ind is round-tripped, the reverse of EnergyData, where
        /// Ind is sent one way. Code is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809473)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string AuxEnergy([In] [MarshalAs(UnmanagedType.BStr)] string Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// The 16-bit result has the same width as the short CPU_Address parameter taken by
        /// VirtualAddress and VirtualCpu_Address.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809474)]
        short CPU_Address([In] short Address, [In] [Out] ref short Srv);

        /// <summary>
        /// Num_card is one-way. level, Data and Ora are required in/out strings, and XData1 and
        /// XData2 are optional. The 16-bit result is separate from all of them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809482)]
        short Local_card([In] [MarshalAs(UnmanagedType.BStr)] string Num_card, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string level, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Data, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Ora, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string XData1, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string XData2);

        /// <summary>
        /// Inizio and Fine are required in/out strings, Address and Svr are round-tripped shorts,
        /// and Pwr is optional. Set_Band has the same shape, with StartHour and StopHour in these
        /// places.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809483)]
        void Set_Fasce([In] short Num_Fascia, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Fine, [In] [Out] ref short Address, [In] [Out] ref short Svr, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Code is a one-way 32-bit int. Data is optional and comes back through the same variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809491)]
        void Busy([In] int Code, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Data);

        /// <summary>
        /// NameFile goes one way. Srv is optional here, unlike in most methods, where it is
        /// required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809492)]
        void FrameCapture([In] [MarshalAs(UnmanagedType.BStr)] string NameFile, [Optional, In, Out] ref short Srv);

        /// <summary>
        /// TimeRecorder is a one-way short, so 32767 is the largest value that can be sent.
        /// NameFile is by ref, so the caller's variable holds whatever name the server leaves in
        /// it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809493)]
        void VideoCapture([In] short TimeRecorder, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string NameFile, [Optional, In, Out] ref short Srv);

        /// <summary>
        /// Value is sent one way as a 16-bit number, and Srv is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809494)]
        void SetUpperLimit([In] short Value, [Optional, In, Out] ref short Srv);

        /// <summary>
        /// Same signature as SetUpperLimit. The pair differs only by DispId and slot, so their
        /// declaration order must stay as it is.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809495)]
        void SetLowerLimit([In] short Value, [Optional, In, Out] ref short Srv);

        /// <summary>
        /// Destination is a one-way 32-bit int, and NameFile is round-tripped like in VideoCapture.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809496)]
        void MyVideo([In] int Destination, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string NameFile, [Optional, In, Out] ref short Srv);

        /// <summary>
        /// Takes a 16-bit CPU_Address and returns a 32-bit value, the width of the VAddress
        /// parameters of Enabled_Card, ReadCard and ReadLogCard.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809502)]
        int VirtualAddress([In] short CPU_Address, [In] [Out] ref short Srv);

        /// <summary>
        /// Process is a one-way int. The result is a single-precision float, so integral values
        /// above 2^24 lose precision.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809507)]
        float TaskTime([In] int Process, [In] [Out] ref short Srv);

        /// <summary>
        /// One BSTR command in and one BSTR result out. SysCnfAux and SysCnfPlc add an optional
        /// in/out Value to the same pattern.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809508)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnf([In] [MarshalAs(UnmanagedType.BStr)] string Command);

        /// <summary>
        /// Address is a one-way short, Ind and Srv are round-tripped, and the result is a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809521)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MSV([In] short Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Extends the MSV signature with optional in/out Value and Code after Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809522)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MEV([In] short Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Ind is one-way here and Pwr is required, so every call needs a writable string variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809530)]
        void ResetInput([In] short Ind, [In] [Out] ref short Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// ValueLed is one-way but ValueBuzzer is by ref, so the buzzer variable can change while
        /// the LED value cannot. Pwr is required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809538)]
        void SetLedPRX([In] short ValueLed, [In] [Out] ref short ValueBuzzer, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Num_Inp is one-way, while Ind and Srv are both by ref, unlike ResetInput, where Ind is
        /// sent one way.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809546)]
        void ResetOneInput([In] short Num_Inp, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Value is a one-way string while TimeOFF is a round-tripped short. A TimeOFF of 5 goes
        /// in, and the variable holds the server's value on return.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809554)]
        void WriteDSPBuzzer([In] [MarshalAs(UnmanagedType.BStr)] string Value, [In] [Out] ref short TimeOFF, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same signature as WriteDSPBuzzer, bound by its own DispId and slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809555)]
        void WriteDSPBackLight([In] [MarshalAs(UnmanagedType.BStr)] string Value, [In] [Out] ref short TimeOFF, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Msg is one-way, and the six shorts Num_Line through LedTime are all by ref before Ind
        /// and Srv. A caller that must keep its inputs unchanged should pass copies.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809556)]
        void DSPWriteMsg([In] [MarshalAs(UnmanagedType.BStr)] string Msg, [In] [Out] ref short Num_Line, [In] [Out] ref short LineMode, [In] [Out] ref short BuzzMode, [In] [Out] ref short BuzzTime, [In] [Out] ref short LedMode, [In] [Out] ref short LedTime, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// MsgL1 is one-way but MsgL2 and MsgL3 are ref strings, so they may come back rewritten.
        /// There is no Num_Line here, so Ind is the 9th argument and Srv the 10th.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809557)]
        void DSPWrite3Msg([In] [MarshalAs(UnmanagedType.BStr)] string MsgL1, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In] [Out] ref short LineMode, [In] [Out] ref short BuzzMode, [In] [Out] ref short BuzzTime, [In] [Out] ref short LedMode, [In] [Out] ref short LedTime, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Adding MsgL4 shifts every later argument by one, so Ind is the 10th, Srv the 11th and
        /// Pwr the 12th argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809558)]
        void DSPWrite4Msg([In] [MarshalAs(UnmanagedType.BStr)] string MsgL1, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In] [Out] ref short LineMode, [In] [Out] ref short BuzzMode, [In] [Out] ref short BuzzTime, [In] [Out] ref short LedMode, [In] [Out] ref short LedTime, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind is one-way, and Srv and the optional Pwr are round-tripped.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809559)]
        void ReadDisplay([In] short Ind, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Button is a one-way short; Ind and Srv are by ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809567)]
        void ResetButtonDSP([In] short Button, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Command is one-way and Value is optional and round-tripped. The returned string is
        /// separate from Value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809584)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfAux([In] [MarshalAs(UnmanagedType.BStr)] string Command, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Same signature as SysCnfAux, differing only in DispId and slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809585)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfPlc([In] [MarshalAs(UnmanagedType.BStr)] string Command, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Sends one string and returns nothing, so a failure can only appear as an exception from
        /// the HRESULT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809586)]
        void ProcessName([In] [MarshalAs(UnmanagedType.BStr)] string Name);

        /// <summary>
        /// WordOut is by ref even though it comes first, so the caller's string can be changed by
        /// the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809594)]
        void SetAllOutput([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Code is a one-way 32-bit int. The optional Value precedes the optional Pwr, so a
        /// positional caller must fill Value to reach Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809595)]
        void SubCode([In] int Code, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Value is a one-way short; Ind and Srv are round-tripped, and Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809596)]
        void ReadLogCassaforte([In] short Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// CodeImp is one-way. CardNum (int), level (short), FlagControl, DateScad, HourScad and
        /// Timeframes are required ref parameters, and Data1 and Data2 are optional ints. The
        /// string result is separate.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809618)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WriteCard([In] int CodeImp, [In] [Out] ref int CardNum, [In] [Out] ref short level, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In] [Out] ref short Timeframes, [Optional, In, Out] ref int Data1, [Optional, In, Out] ref int Data2);

        /// <summary>
        /// CodeA is a one-way int paired with a round-tripped LivA. The optional CodeB and LivB
        /// come after Pwr, so reaching them positionally means supplying Pwr too.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809627)]
        void WriteValidCode([In] int CodeA, [In] [Out] ref short LivA, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Optional, In, Out] ref int CodeB, [Optional, In, Out] ref short LivB);

        /// <summary>
        /// Twelve parameters, of which only Address is one-way. value1, value2, Ind and Srv are
        /// required, and Code and value3 through Value8 are optional in/out strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809638)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MDT([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string value1, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string value2, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Code, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string value3, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Value4, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Value5, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Value6, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Value7, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Value8);

        /// <summary>
        /// Value is a one-way 32-bit int; Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809647)]
        void SetOutPrx([In] int Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809662)]
        bool WY([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Takes one string and returns an unsigned byte, so results lie between 0 and 255.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809671)]
        byte ByteDecode([In] [MarshalAs(UnmanagedType.BStr)] string CodeByte);

        /// <summary>
        /// Value is a one-way string; Ind and Srv are round-tripped and Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809680)]
        void CommandScene([In] [MarshalAs(UnmanagedType.BStr)] string Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind goes one way and Srv is round-tripped.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809681)]
        void ReadDimmer([In] short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Register is one-way but Value is a ref short, so the caller's value variable may change.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809682)]
        void WriteDimmer([In] short Register, [In] [Out] ref short Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes no arguments and returns nothing; a failing HRESULT appears only as an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809691)]
        void StartServer();

        /// <summary>
        /// Same empty signature as StartServer, bound by its own slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809692)]
        void StartWorkstation();

        /// <summary>
        /// myName is one-way. ISActive is a VARIANT_BOOL by ref, so the caller's bool is
        /// overwritten with the server's value, and the int result is separate.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809693)]
        int SerchApp([In] [MarshalAs(UnmanagedType.BStr)] string myName, [In] [Out] ref bool ISActive);

        /// <summary>
        /// lForm is marshaled as an IDispatch pointer by ref, so the caller's variable afterwards
        /// holds whatever object the server hands back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809719)]
        void LockMouse([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object lForm);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809720)]
        void UnlockMouse();

        /// <summary>
        /// Flag here is a one-way short parameter, and Value is optional and round-tripped. The
        /// bool result is converted from VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809737)]
        bool Ext_Process_Flag([In] short Flag, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Value is a one-way string; Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809746)]
        void WriteEnabledCnfDSP([In] [MarshalAs(UnmanagedType.BStr)] string Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Code is a one-way string here, whereas in Busy and SubCode a parameter of that name is a
        /// one-way int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809747)]
        void WriteDSPSetting([In] [MarshalAs(UnmanagedType.BStr)] string Code, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Cmd is one-way and Id is a round-tripped short; Value is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809756)]
        void MultimediaPlayer([In] [MarshalAs(UnmanagedType.BStr)] string Cmd, [In] [Out] ref short Id, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// key is a one-way short. name1, name2, nameValue and Value are required ref strings, and
        /// the result is a separate string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809758)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IntSyswin([In] short key, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string name1, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string name2, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// CounterIn1, CounterIn2 and CounterIn3 share this signature. They are told apart only by
        /// DispId and slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809768)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn1([In] short Ind, [In] [Out] ref short Srv);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809769)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn2([In] short Ind, [In] [Out] ref short Srv);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809770)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn3([In] short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Ind is one-way and Srv is round-tripped; nothing is returned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809771)]
        void ReadCounter([In] short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// A parameterless call whose result is a BSTR converted to string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809772)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ObjVersion();

        /// <summary>
        /// Value has an explicit empty-string default through DefaultParameterValue, while Code has
        /// none. NumReg is a round-tripped short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809787)]
        int DTHP([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] ref short NumReg, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out, DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Value, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809788)]
        Flag HP_ReadIO([In] short Address, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// When Value is omitted, "*" is sent. Root, key, Section and nameValue are required ref
        /// strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809798)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string XML([In] [MarshalAs(UnmanagedType.BStr)] string Registry, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Root, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string key, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Section, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string nameValue, [Optional, In, Out, DefaultParameterValue("*")] [MarshalAs(UnmanagedType.BStr)] ref string Value);

        /// <summary>
        /// Buffer is a one-way int and the result is a single-precision float.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809817)]
        float BufferCount([In] int Buffer, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Pause is a C# optional parameter, so CallFilter() sends 10. It is sent one way.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809819)]
        void CallFilter([In] int Pause = 10);

        /// <summary>
        /// Index is a one-way short, Ind and Srv are round-tripped, and Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809830)]
        void ReadDaikinMode([In] short Index, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Command is a one-way int, and Value is an in/out string placed before Ind and Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809841)]
        void HP_ReadConfiguration([In] int Command, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Same as HP_ReadConfiguration plus a required Pwr at the end.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809842)]
        void HP_WriteConfiguration([In] int Command, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// DayWeek is one-way, while Master and Node are round-tripped shorts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809843)]
        void HP_ReadChrono([In] short DayWeek, [In] [Out] ref short Master, [In] [Out] ref short Node, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Fifteen parameters: Master is one-way and the other fourteen are by ref, including Hour1
        /// to Hour8 as eight separate shorts. Pwr is required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809844)]
        void HP_WriteChrono([In] short Master, [In] [Out] ref short Node, [In] [Out] ref short Group, [In] [Out] ref short Hour1, [In] [Out] ref short Hour2, [In] [Out] ref short Hour3, [In] [Out] ref short Hour4, [In] [Out] ref short Hour5, [In] [Out] ref short Hour6, [In] [Out] ref short Hour7, [In] [Out] ref short Hour8, [In] [Out] ref short DayWeek, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// IS_Slave is a VARIANT_BOOL passed by ref, and Pwr is required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809845)]
        void ResetOneInputIO([In] short Num_Inp, [In] [Out] ref short MasterIO, [In] [Out] ref short SlaveIO, [In] [Out] ref bool IS_Slave, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Mode is a one-way byte. Attended is an optional bool with no declared default, and Pwr
        /// is optional with an empty default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809856)]
        void DMX_SetValue([In] byte Mode, [In] [Out] ref short Channel, [In] [Out] ref short Value, [In] [Out] ref short Delay1, [In] [Out] ref short Delay2, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out] ref bool Attended, [Optional, In, Out, DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Mode is a one-way byte; Channel, Ind and Srv are round-tripped.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809857)]
        void DMX_ReadValue([In] byte Mode, [In] [Out] ref short Channel, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Same signature as DMX_ReadValue, differing only in DispId and slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809858)]
        void DMX_ReadDefaultValue([In] byte Mode, [In] [Out] ref short Channel, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Value is a byte here (0 to 255), unlike the short Value of DMX_SetValue, so 300 fits
        /// there but not here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809859)]
        void DMX_WriteDefaultValue([In] byte Mode, [In] [Out] ref short Channel, [In] [Out] ref byte Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out, DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Pwr defaults to the empty string when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809860)]
        void DMX_Reset([In] short Ind, [In] [Out] ref short Srv, [Optional, In, Out, DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind is an int here, not a short, and Data is round-tripped.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809871)]
        void WriteValue([In] int XC_Code, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Data, [In] [Out] ref int Ind, [In] [Out] ref short Srv, [Optional, In, Out, DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same signature as WriteValue, bound by its own DispId and slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809872)]
        void ReadValue([In] int XC_Code, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Data, [In] [Out] ref int Ind, [In] [Out] ref short Srv, [Optional, In, Out, DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes one int by value and returns a Flag value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809873)]
        Flag WordDecode([In] int WordValue);

        /// <summary>
        /// When Master is omitted, 5 is sent. The (short) cast is needed because
        /// DefaultParameterValue must match the parameter type, and a plain 5 would be an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809884)]
        void Enabled_Phone([In] [MarshalAs(UnmanagedType.BStr)] string NPhone, [In] [Out] ref short Activity, [In] [Out] ref int VAddress, [In] [Out] ref short Svr, [Optional, In, Out, DefaultParameterValue((short)5)] ref short Master, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// MasterHP is a bool here, while CheckPhone, ReadPhone and DeleteAllPhone take a short
        /// MasterHP that defaults to 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809885)]
        void DeleteGsmLog([In] int Ind, [In] [Out] ref short Srv, [Optional, In, Out, DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Optional, In, Out] ref bool MasterHP);

        /// <summary>
        /// NumLog defaults to 65535. It is an int, because 65535 exceeds a short's maximum of
        /// 32767.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809886)]
        void ReadGsmLog([In] int Ind, [In] [Out] ref short Srv, [Optional, In, Out, DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [Optional, In, Out] ref bool MasterHP, [Optional, In, Out, DefaultParameterValue(65535)] ref int NumLog);

        /// <summary>
        /// Ind is an int by ref and MasterHP defaults to (short)0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809887)]
        void CheckPhone([In] [MarshalAs(UnmanagedType.BStr)] string NPhone, [In] [Out] ref int Ind, [In] [Out] ref short Srv, [Optional, In, Out, DefaultParameterValue((short)0)] ref short MasterHP);

        /// <summary>
        /// Ind is a one-way int here, while CheckPhone passes it by ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809888)]
        void ReadPhone([In] int Ind, [In] [Out] ref short Srv, [Optional, In, Out, DefaultParameterValue((short)0)] ref short MasterHP);

        /// <summary>
        /// Same signature as ReadPhone, bound by its own slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809889)]
        void DeleteAllPhone([In] int Ind, [In] [Out] ref short Srv, [Optional, In, Out, DefaultParameterValue((short)0)] ref short MasterHP);

        /// <summary>
        /// NameFile is one-way. MyMonth is an optional byte, and MyYear and RootData are optional
        /// strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809890)]
        void Log_Show([In] [MarshalAs(UnmanagedType.BStr)] string NameFile, [Optional, In, Out] ref byte MyMonth, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string MyYear, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string RootData);

        /// <summary>
        /// Like Send_SMS but with Ind inserted between Msg and Srv, so positional arguments shift
        /// by one, and Pwr is required.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809898)]
        void Send_SMS_HP([In] [MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Takes and returns an int by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809909)]
        int WordToInteger([In] int Valore);

        /// <summary>
        /// Same int-to-int shape as WordToInteger.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809910)]
        int IntegertoWord([In] int Value);

        /// <summary>
        /// Same as Enabled_Phone plus a round-tripped TimeFrame after Activity. Master again
        /// defaults to 5.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809921)]
        void Enabled_PhonePass([In] [MarshalAs(UnmanagedType.BStr)] string NPhone, [In] [Out] ref short Activity, [In] [Out] ref short TimeFrame, [In] [Out] ref int VAddress, [In] [Out] ref short Svr, [Optional, In, Out, DefaultParameterValue((short)5)] ref short Master, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// NBand is a one-way short and Ind is an int by ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809932)]
        void Read_Band([In] short NBand, [In] [Out] ref int Ind, [In] [Out] ref short Srv, [Optional, In, Out, DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// StartHour and StopHour are required in/out strings, and Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809933)]
        void Set_Band([In] short NBand, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In] [Out] ref short Address, [In] [Out] ref short Svr, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Master is one-way, and Line, Ballast and Value are round-tripped shorts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809944)]
        void DALI_OnOff_Ballast([In] short Master, [In] [Out] ref short Line, [In] [Out] ref short Ballast, [In] [Out] ref short Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out, DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same as DALI_OnOff_Ballast with Group in place of Ballast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809945)]
        void DALI_OnOff_Group([In] short Master, [In] [Out] ref short Line, [In] [Out] ref short Group, [In] [Out] ref short Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out, DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// level and Fade are bytes passed by ref, so each lies in the range 0 to 255.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809946)]
        void DALI_Dimmer_Ballast([In] short Master, [In] [Out] ref short Line, [In] [Out] ref short Ballast, [In] [Out] ref byte level, [In] [Out] ref byte Fade, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out, DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Same as DALI_Dimmer_Ballast with Group in place of Ballast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809947)]
        void DALI_Dimmer_Group([In] short Master, [In] [Out] ref short Line, [In] [Out] ref short Group, [In] [Out] ref byte level, [In] [Out] ref byte Fade, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out, DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// SceneL1 and SceneL2 are System.Array references passed by ref, so the caller's array
        /// variables can be replaced on return.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809948)]
        void DALI_Go_To_Scene([In] short Master, [In] [Out] ref Array SceneL1, [In] [Out] ref Array SceneL2, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out, DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Ind is one-way and Srv is round-tripped.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809949)]
        void HP_ReadStatusDALI([In] short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Every parameter is by ref, including Master and Node, and PacWrite is a VARIANT_BOOL.
        /// Cmd is an int, so a value above 32767 fits here but not in the short Cmd of
        /// SendFillPacked.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809968)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FillPacket([In] [Out] ref short Master, [In] [Out] ref short Node, [In] [Out] ref bool PacWrite, [In] [Out] ref int Cmd, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string subCmd);

        /// <summary>
        /// Master is one-way, Zone is a ref short and Value a ref int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809979)]
        void Set_Digital_AV([In] short Master, [In] [Out] ref short Zone, [In] [Out] ref int Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out, DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Master is one-way; Zone, Ind and Srv are round-tripped.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809980)]
        void Read_Digital_AV([In] short Master, [In] [Out] ref short Zone, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Adds a ref short Command before the int Value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809981)]
        void Set_Analog_AV([In] short Master, [In] [Out] ref short Zone, [In] [Out] ref short Command, [In] [Out] ref int Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out, DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Master is one-way; Zone, Command, Ind and Srv are round-tripped.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809982)]
        void Read_Analog_AV([In] short Master, [In] [Out] ref short Zone, [In] [Out] ref short Command, [In] [Out] ref short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Scenery is a round-tripped short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809983)]
        void Set_Scenery_AV([In] short Master, [In] [Out] ref short Scenery, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out, DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// IR_Command is a System.Array by ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809984)]
        void IR_Command_AV([In] short Master, [In] [Out] ref Array IR_Command, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out, DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Master is one-way; Ind and Srv are round-tripped.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809995)]
        void Reset_AV([In] short Master, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out, DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Master and Node are round-tripped, and the 32-bit result matches the width
        /// VirtualAddress returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810011)]
        int VirtualCpu_Address([In] short CPU_Address, [In] [Out] ref short Master, [In] [Out] ref short Node, [In] [Out] ref short Srv);

        /// <summary>
        /// Value is optional but one-way, with an empty default, while Code is optional and
        /// round-tripped.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810014)]
        bool StandbySvr([Optional, In, DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] string Value, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Ind is one-way and Srv is round-tripped.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810025)]
        void Status([In] short Ind, [In] [Out] ref short Srv);

        /// <summary>
        /// Register is a one-way int, Bit is a ref byte, and Value is a VARIANT_BOOL by ref. The
        /// int result is separate.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810041)]
        int WriteBit([In] int Register, [In] [Out] ref byte Bit, [In] [Out] ref bool Value, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// When Pwr is omitted, the literal shown is sent, unlike the empty default on neighbouring
        /// methods. Cmd is a short here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810055)]
        void SendFillPacked([In] short Master, [In] [Out] ref short Node, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [In] [Out] ref short Cmd, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In] [Out] ref bool SendWrite, [Optional, In, Out, DefaultParameterValue("pippo")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Master is one-way; Node, Ind and Srv are round-tripped.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810066)]
        void SendEnabled([In] short Master, [In] [Out] ref short Node, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out, DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Subject and Msg are required ref strings. Attachment is optional with an empty default,
        /// and Pwr is optional with none.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810084)]
        void Service_Email([In] [MarshalAs(UnmanagedType.BStr)] string Address, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Subject, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In] [Out] ref short Srv, [Optional, In, Out, DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Attachment, [Optional, In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Master is one-way and NBand is a round-tripped short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810095)]
        void Read_BandPhonePass([In] short Master, [In] [Out] ref short NBand, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out, DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// StartHour, StartMinute, StopHour and StopMinute are separate required ref strings,
        /// unlike Set_Band, which passes only StartHour and StopHour.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610810096)]
        void Set_BandPhonePass([In] short Master, [In] [Out] ref short NBand, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In] [Out] ref short Ind, [In] [Out] ref short Srv, [Optional, In, Out, DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
    }
}
