/*
 * Declares a COM interface for .NET callers, bound to an existing COM object through the IID in
 * its Guid attribute. No member has a managed body, so every call crosses into the COM server
 * through the runtime callable wrapper. With no InterfaceType attribute the interface is treated
 * as dual: early-bound calls use vtable slots in declaration order, and late-bound calls use the
 * DispId values. Strings travel as BSTRs and bool as VARIANT_BOOL. Most arguments are by-ref
 * In/Out, so whatever the server leaves in them is copied back into the caller's variables.
 * Omitted optional arguments take a declared default, or else the type's default (0, false, null).
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace Drive_Xcomm
{
    /// <summary>
    /// Casting a COM object to this interface makes the runtime call QueryInterface for the Guid's
    /// IID, and an InvalidCastException follows if the object lacks it. FHidden only hides the
    /// interface in type-library browsers and does not change dispatch. Because slots follow
    /// declaration order, inserting, removing or reordering members shifts every later early-bound
    /// call onto the wrong server method.
    /// </summary>
    [ComImport]
    [Guid("2B5D5A86-D0D5-40E8-A1EA-26BA597DF275")]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface XComm___v51
    {
        /// <summary>
        /// The getter and setter share one DispId, as a COM get/put pair does; early-bound, they
        /// take the first two slots after the IDispatch methods, in the order they are declared.
        /// </summary>
        [DispId(1745027072)]
        bool DisabledServer
        {
            // The server's VARIANT_BOOL result is converted to a managed bool, and any nonzero
            // value reads as true.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            get;
            // [param: In] marks the assigned value as input only, so nothing is copied back after
            // the put.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            [param: In]
            set;
        }

        /// <summary>
        /// NCard goes in by value, while the other five parameters are by-ref. Activity, VAddress
        /// and Svr therefore hold the server's values afterwards. An omitted Pwr is sent as a null
        /// BSTR and an omitted Delay as 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809350)]
        void Enabled_Card([In] int NCard, [Out] [In] ref short Activity, [Out] [In] ref int VAddress, [Out] [In] ref short Svr, [Optional][MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr, [Optional] [Out] [In] ref short Delay);

        /// <summary>
        /// VAddress is a 32-bit int here, while ReadNumTransAux declares a same-named short, so an
        /// int variable must be narrowed there.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809351)]
        void ReadCard([In] int VAddress, [Out] [In] ref short Svr, [Optional] [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);

        /// <summary>
        /// Takes no arguments. A failing HRESULT from the server surfaces as an exception (a
        /// COMException unless it maps to a specific .NET type) rather than as a false return.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809352)]
        bool ConnectSRV();

        /// <summary>
        /// Shares ConnectSRV's signature and differs only by slot and DispId, so swapping their
        /// declaration order would silently call the other server method.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809353)]
        bool ConnectWS();

        /// <summary>
        /// Only PhoneNumber is input-only. Pwr is required here, unlike in Enabled_Card, so every
        /// caller must supply a string variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809359)]
        void Send_SMS([MarshalAs(UnmanagedType.BStr)] [In] string PhoneNumber, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Msg, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);

        /// <summary>
        /// If the server replaces Msg's BSTR, the caller's variable is rebound to a new managed
        /// string built from it, and the BSTR is freed by the marshaller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809360)]
        void Send_E_Mail([MarshalAs(UnmanagedType.BStr)] [In] string Address, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Msg, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);

        /// <summary>
        /// Same four-parameter layout as Send_SMS and Send_E_Mail. Srv is a 16-bit short, so only
        /// values from -32768 to 32767 fit.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809361)]
        void Send_Fax([MarshalAs(UnmanagedType.BStr)] [In] string FaxNumber, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Msg, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);

        /// <summary>
        /// The result is a VARIANT that the runtime unboxes by its VT tag: VT_I2 becomes short,
        /// VT_BSTR becomes string and VT_EMPTY becomes null. Callers must therefore test the
        /// returned object's runtime type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809367)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object LocalVoice([MarshalAs(UnmanagedType.BStr)] [In] string Msg, [Optional] [Out] [In] ref short Voice);

        /// <summary>
        /// Same signature as LocalVoice. When Voice is omitted, C# passes 0 in a compiler-made
        /// temporary, and whatever the server writes back is discarded.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809368)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object VoiceOnTheNet([MarshalAs(UnmanagedType.BStr)] [In] string Msg, [Optional] [Out] [In] ref short Voice);

        /// <summary>
        /// Port is a by-ref 32-bit int. C#'s COM omit-ref rule lets a literal be passed through a
        /// hidden temporary, but any value the server writes to it is then lost.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809375)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object WriteSocket([MarshalAs(UnmanagedType.BStr)] [In] string IP, [Out] [In] ref int Port, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Msg, [Optional] [Out] [In] ref short Srv);

        /// <summary>
        /// Pass is marshalled as an input BSTR. The returned BSTR is copied into a managed string
        /// and freed by the runtime.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809382)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SendPassword([MarshalAs(UnmanagedType.BStr)] [In] string Pass);

        /// <summary>
        /// Returns void and takes VAddress by value, so Srv is the only channel through which
        /// anything comes back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809389)]
        void ReadNumTransAux([In] short VAddress, [Out] [In] ref short Srv);

        /// <summary>
        /// Srv is a 32-bit int here, while most methods declare it as short, so the same variable
        /// cannot be passed by ref to both.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809390)]
        void ReadLogCard([In] int VAddress, [Out] [In] ref int Srv);

        /// <summary>
        /// Srv is an int as in ReadLogCard, and Pwr is a required by-ref string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809391)]
        void DeleteAllMemoryAux([In] int VAddress, [Out] [In] ref int Srv, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);
        /// <summary>
        /// Takes no arguments and returns a 16-bit short directly, so the value is capped at 32767.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809399)]
        short MaxSrv();

        /// <summary>
        /// Same no-argument, short-returning shape as MaxSrv and MaxEny, so only slot order and
        /// DispId tell them apart.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809400)]
        short MaxPlc();

        /// <summary>
        /// Ind goes in by value as a short while the result returns as a 32-bit int, with Srv the
        /// only by-ref argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809401)]
        int PlcType([In] short Ind, [Out] [In] ref short Srv);

        /// <summary>
        /// Address is an input BSTR. The optional ShortDt marshals as VARIANT_BOOL and becomes
        /// false when omitted, while omitted Value and Code arrive as null BSTRs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809402)]
        int DT([MarshalAs(UnmanagedType.BStr)] [In] string Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Optional] [Out] [In] ref bool ShortDt, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Value, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Code);
        /// <summary>
        /// Address is a short here rather than a BSTR as in DT, and the result comes back as a BSTR
        /// copied into a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809403)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK0([In] short Address, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Value, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Code);
        /// <summary>
        /// Two by-ref shorts follow an input BSTR, and the bool result arrives as a VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809406)]
        bool PLC_IN([MarshalAs(UnmanagedType.BStr)] [In] string Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv);

        /// <summary>
        /// Parameter list is identical to PLC_IN's, so the compiler cannot catch a call made to the
        /// wrong one of the pair.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809407)]
        bool PLC_OUT([MarshalAs(UnmanagedType.BStr)] [In] string Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv);

        /// <summary>
        /// Four of its five parameters are by-ref, so Ind, Srv and any supplied Value or Code may
        /// differ after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809410)]
        bool WR([MarshalAs(UnmanagedType.BStr)] [In] string Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Value, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Code);

        /// <summary>
        /// Same parameters as WR, but the result is a 32-bit int instead of a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809411)]
        int SV([MarshalAs(UnmanagedType.BStr)] [In] string Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Value, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Code);

        /// <summary>
        /// Three parameters, with no optional string outputs, returning an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809412)]
        int EV([MarshalAs(UnmanagedType.BStr)] [In] string Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv);

        /// <summary>
        /// Has no Srv parameter, unlike WK0; Address is a short by value and both optional strings
        /// may be omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809413)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK1([In] short Address, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Value, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Code);

        /// <summary>
        /// Same three-parameter shape as PLC_IN and PLC_OUT, returning a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809414)]
        bool MX([MarshalAs(UnmanagedType.BStr)] [In] string Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv);

        /// <summary>
        /// Adds optional Value and Code to the three parameters MX takes.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809415)]
        bool MY([MarshalAs(UnmanagedType.BStr)] [In] string Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Value, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Code);

        /// <summary>
        /// Address is a 16-bit short by value, not a BSTR as in MX.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809416)]
        bool IH([In] short Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv);






        /// <summary>
        /// Takes the same leading parameters as IH plus optional Value and Code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809417)]
        bool OH([In] short Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Value, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Code);

        /// <summary>
        /// Parameter types and order match WR and MY exactly.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809420)]
        bool WL([MarshalAs(UnmanagedType.BStr)] [In] string Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Value, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Code);

        /// <summary>
        /// Same parameter list and int return as DT, including the optional VARIANT_BOOL ShortDt.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809421)]
        int LDT([MarshalAs(UnmanagedType.BStr)] [In] string Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Optional] [Out] [In] ref bool ShortDt, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Value, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Code);

        /// <summary>
        /// Ind is an input short here rather than by-ref, with optional Value and Code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809422)]
        bool K0([In] short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Value, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Code);

        /// <summary>
        /// Has no Srv, so only the optional Value and Code can carry data back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809423)]
        bool K1([In] short Ind, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Value, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Code);




        /// <summary>
        /// Point is an input BSTR. A caller that omits both optionals gets only the returned
        /// string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809439)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string DataPoint([MarshalAs(UnmanagedType.BStr)] [In] string Point, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Value, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Code);

        /// <summary>
        /// Takes a single input BSTR and returns a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809455)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string Send_Log([MarshalAs(UnmanagedType.BStr)] [In] string Msg);



        /// <summary>
        /// Another no-argument method that returns a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809463)]
        short MaxEny();

        /// <summary>
        /// Ind is an input short and the result is a BSTR, with Srv by-ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809472)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string EnergyData([In] short Ind, [Out] [In] ref short Srv);

        /// <summary>
        /// Unlike EnergyData, Ind is by-ref here, so the server may change the caller's Ind.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809473)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string AuxEnergy([MarshalAs(UnmanagedType.BStr)] [In] string Value, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Code);

        /// <summary>
        /// Both the input Address and the result are 16-bit shorts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809474)]
        short CPU_Address([In] short Address, [Out] [In] ref short Srv);

        /// <summary>
        /// Num_card is input-only, while level, Data and Ora are required by-ref strings and XData1
        /// and XData2 are optional. The result is a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809482)]
        short Local_card([MarshalAs(UnmanagedType.BStr)] [In] string Num_card, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string level, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Data, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Ora, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string XData1, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string XData2);

        /// <summary>
        /// Same parameter types in the same order as Set_Band: a short, two by-ref strings, two
        /// by-ref shorts and an optional string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809483)]
        void Set_Fasce([In] short Num_Fascia, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Inizio, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Fine, [Out] [In] ref short Address, [Out] [In] ref short Svr, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Pwr);

        /// <summary>
        /// Code is a 32-bit int by value, and the optional Data is a by-ref BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809491)]
        void Busy([In] int Code, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Data);

        /// <summary>
        /// NameFile is input-only, and Srv may be omitted, in which case 0 is passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809492)]
        void FrameCapture([MarshalAs(UnmanagedType.BStr)] [In] string NameFile, [Optional] [Out] [In] ref short Srv);

        /// <summary>
        /// NameFile is by-ref here, unlike FrameCapture, so the caller's string may be replaced.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809493)]
        void VideoCapture([In] short TimeRecorder, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string NameFile, [Optional] [Out] [In] ref short Srv);

        /// <summary>
        /// Value is an input short, and the optional Srv is by-ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809494)]
        void SetUpperLimit([In] short Value, [Optional] [Out] [In] ref short Srv);

        /// <summary>
        /// Signature is identical to SetUpperLimit's, so only slot and DispId separate the two.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809495)]
        void SetLowerLimit([In] short Value, [Optional] [Out] [In] ref short Srv);

        /// <summary>
        /// Destination is a 32-bit int by value, and NameFile is a required by-ref string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809496)]
        void MyVideo([In] int Destination, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string NameFile, [Optional] [Out] [In] ref short Srv);

        /// <summary>
        /// Converts a short input into a 32-bit int result, with Srv by-ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809502)]
        int VirtualAddress([In] short CPU_Address, [Out] [In] ref short Srv);

        /// <summary>
        /// The result is a 32-bit single-precision float, so large integral values may lose
        /// precision.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809507)]
        float TaskTime([In] int Process, [Out] [In] ref short Srv);

        /// <summary>
        /// Takes one input BSTR and returns one BSTR, with no by-ref arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809508)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnf([MarshalAs(UnmanagedType.BStr)] [In] string Command);

        /// <summary>
        /// Address is an input short, while Ind and Srv are by-ref and the result is a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809521)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MSV([In] short Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv);

        /// <summary>
        /// Extends MSV's parameters with optional Value and Code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809522)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MEV([In] short Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Value, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Code);

        /// <summary>
        /// Ind goes in by value and Pwr is required by-ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809530)]
        void ResetInput([In] short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);

        /// <summary>
        /// Only ValueLed is input-only; ValueBuzzer, Ind, Srv and Pwr are all by-ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809538)]
        void SetLedPRX([In] short ValueLed, [Out] [In] ref short ValueBuzzer, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);

        /// <summary>
        /// Num_Inp is an input short, followed by by-ref Ind and Srv and a required Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809546)]
        void ResetOneInput([In] short Num_Inp, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);

        /// <summary>
        /// Value is an input BSTR, Pwr is optional, and TimeOFF is a by-ref short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809554)]
        void WriteDSPBuzzer([MarshalAs(UnmanagedType.BStr)] [In] string Value, [Out] [In] ref short TimeOFF, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);

        /// <summary>
        /// Signature is identical to WriteDSPBuzzer's.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809555)]
        void WriteDSPBackLight([MarshalAs(UnmanagedType.BStr)] [In] string Value, [Out] [In] ref short TimeOFF, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);

        /// <summary>
        /// Ten parameters; only Msg is input-only and all the shorts are by-ref, so argument order
        /// must be exact because the compiler cannot catch swapped shorts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809556)]
        void DSPWriteMsg([MarshalAs(UnmanagedType.BStr)] [In] string Msg, [Out] [In] ref short Num_Line, [Out] [In] ref short LineMode, [Out] [In] ref short BuzzMode, [Out] [In] ref short BuzzTime, [Out] [In] ref short LedMode, [Out] [In] ref short LedTime, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);

        /// <summary>
        /// Eleven parameters: three message strings, with no Num_Line as in DSPWriteMsg, then the
        /// same five mode/time shorts, Ind, Srv and an optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809557)]
        void DSPWrite3Msg([MarshalAs(UnmanagedType.BStr)] [In] string MsgL1, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string MsgL2, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string MsgL3, [Out] [In] ref short LineMode, [Out] [In] ref short BuzzMode, [Out] [In] ref short BuzzTime, [Out] [In] ref short LedMode, [Out] [In] ref short LedTime, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);

        /// <summary>
        /// Twelve parameters: like DSPWrite3Msg with a fourth by-ref message string added before
        /// LineMode.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809558)]
        void DSPWrite4Msg([MarshalAs(UnmanagedType.BStr)] [In] string MsgL1, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string MsgL2, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string MsgL3, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string MsgL4, [Out] [In] ref short LineMode, [Out] [In] ref short BuzzMode, [Out] [In] ref short BuzzTime, [Out] [In] ref short LedMode, [Out] [In] ref short LedTime, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);

        /// <summary>
        /// Ind is input-only, Srv is by-ref and Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809559)]
        void ReadDisplay([In] short Ind, [Out] [In] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);

        /// <summary>
        /// Button is an input short ahead of by-ref Ind and Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809567)]
        void ResetButtonDSP([In] short Button, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);

        /// <summary>
        /// Command is an input BSTR, and the optional Value is a by-ref BSTR that is null when
        /// omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809584)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfAux([MarshalAs(UnmanagedType.BStr)] [In] string Command, [Optional] [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Value);

        /// <summary>
        /// Same signature as SysCnfAux.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809585)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SysCnfPlc([MarshalAs(UnmanagedType.BStr)] [In] string Command, [Optional] [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Value);        
        /// <summary>
        /// Takes a single input BSTR and returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809586)]
        void ProcessName([MarshalAs(UnmanagedType.BStr)] [In] string Name);

        /// <summary>
        /// WordOut is a by-ref BSTR as the first argument, so the caller's string may be replaced.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809594)]
        void SetAllOutput([MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string WordOut, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);

        /// <summary>
        /// Code is a 32-bit int, and both Value and Pwr are optional by-ref strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809595)]
        void SubCode([In] int Code, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Value, [Optional] [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);

        /// <summary>
        /// Value is an input short here, not a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809596)]
        void ReadLogCassaforte([In] short Value, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);

        /// <summary>
        /// Nine parameters returning a BSTR. Only CodeImp is input-only, CardNum and the optional
        /// Data1 and Data2 are 32-bit ints, and level and Timeframes are shorts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809618)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WriteCard([In] int CodeImp, [Out] [In] ref int CardNum, [Out] [In] ref short level, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string FlagControl, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string DateScad, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string HourScad, [Out] [In] ref short Timeframes, [Optional] [Out] [In] ref int Data1, [Optional] [Out] [In] ref int Data2);

        /// <summary>
        /// Pwr, CodeB and LivB are all optional, so a caller can stop after Srv. Naming CodeB in C#
        /// lets Pwr be skipped.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809627)]
        void WriteValidCode([In] int CodeA, [Out] [In] ref short LivA, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr, [Optional] [Out] [In] ref int CodeB, [Optional] [Out] [In] ref short LivB);

        /// <summary>
        /// Twelve parameters, seven of them optional from Code onward. Named C# arguments must
        /// match the exact casing: value1, value2 and value3 are lowercase, Value4 to Value8
        /// capitalised.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809638)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string MDT([MarshalAs(UnmanagedType.BStr)] [In] string Address, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string value1, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string value2, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Code, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string value3, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Value4, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Value5, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Value6, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Value7, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Value8);

        /// <summary>
        /// Value is a 32-bit int by value, unlike the short Value of SetUpperLimit.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809647)]
        void SetOutPrx([In] int Value, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);

        /// <summary>
        /// Same parameter list and bool return as WR, MY and WL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809662)]
        bool WY([MarshalAs(UnmanagedType.BStr)] [In] string Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Value, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Code);

        /// <summary>
        /// The result is an unsigned 8-bit byte, so it ranges from 0 to 255.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809671)]
        byte ByteDecode([In][MarshalAs(UnmanagedType.BStr)] string CodeByte);

        /// <summary>
        /// Value is an input BSTR, and Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809680)]
        void CommandScene([MarshalAs(UnmanagedType.BStr)] [In] string Value, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);

        /// <summary>
        /// Only two parameters: an input short and a by-ref Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809681)]
        void ReadDimmer([In] short Ind, [Out] [In] ref short Srv);

        /// <summary>
        /// Register is input-only, while Value is a by-ref short that the server may overwrite.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809682)]
        void WriteDimmer([In] short Register, [Out] [In] ref short Value, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);

        /// <summary>
        /// Takes no arguments and returns nothing, so a failure shows only as an exception from a
        /// failing HRESULT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809691)]
        void StartServer();

        /// <summary>
        /// Same empty signature as StartServer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809692)]
        void StartWorkstation();

        /// <summary>
        /// ISActive is a by-ref VARIANT_BOOL, so one call yields both the int result and a flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809693)]
        int SerchApp([In][MarshalAs(UnmanagedType.BStr)] string myName, [Out] [In] ref bool ISActive);

        /// <summary>
        /// lForm is marshalled as an IDispatch pointer, so the object passed must be a COM object
        /// or COM-visible. Because the parameter is by-ref, a pointer handed back replaces the
        /// caller's reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809719)]
        void LockMouse([Out] [MarshalAs(UnmanagedType.IDispatch)] [In] ref object lForm);

        /// <summary>
        /// Takes no arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809720)]
        void UnlockMouse();

        /// <summary>
        /// The parameter named Flag is an input short, unrelated to the Flag type returned by
        /// HP_ReadIO and WordDecode.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809737)]
        bool Ext_Process_Flag([In] short Flag, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Value);

        /// <summary>
        /// Value is an input BSTR, with by-ref Ind and Srv and an optional Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809746)]
        void WriteEnabledCnfDSP([In][MarshalAs(UnmanagedType.BStr)] string Value, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Pwr);

        /// <summary>
        /// Code is an input BSTR here, not an optional output as in the DT family.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809747)]
        void WriteDSPSetting([MarshalAs(UnmanagedType.BStr)] [In] string Code, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Pwr);

        /// <summary>
        /// Cmd is an input BSTR, Id is a by-ref short and Value is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809756)]
        void MultimediaPlayer([MarshalAs(UnmanagedType.BStr)] [In] string Cmd, [Out] [In] ref short Id, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Value);

        /// <summary>
        /// key is an input short. All four strings are required by-ref and none is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809758)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string IntSyswin([In] short key, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string name1, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string name2, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string nameValue, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Value);

        /// <summary>
        /// An input Ind and a by-ref Srv, with a BSTR result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809768)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn1([In] short Ind, [Out] [In] ref short Srv);

        /// <summary>
        /// Signature is identical to CounterIn1's.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809769)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn2([In] short Ind, [Out] [In] ref short Srv);

        /// <summary>
        /// Signature is identical to CounterIn1's and CounterIn2's.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809770)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string CounterIn3([In] short Ind, [Out] [In] ref short Srv);

        /// <summary>
        /// Same parameters as the CounterIn methods, but it returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809771)]
        void ReadCounter([In] short Ind, [Out] [In] ref short Srv);

        /// <summary>
        /// Returns a BSTR and takes no arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809772)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ObjVersion();

        /// <summary>
        /// NumReg is a by-ref short. An omitted Value takes its declared default, while an omitted
        /// Code has none and goes as null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809787)]
        int DTHP([MarshalAs(UnmanagedType.BStr)][In] string Address, [In][Out] ref short NumReg, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Optional][DefaultParameterValue("")] [Out] [In] ref string Value, [MarshalAs(UnmanagedType.BStr)] [Optional] [Out] [In] ref string Code);

        /// <summary>
        /// Returns a Flag rather than a primitive, taking Address by value and Ind and Srv by
        /// reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809788)]
        Flag HP_ReadIO([In] short Address, [Out] [In] ref short Ind, [Out] [In] ref short Srv);

        /// <summary>
        /// Root, key, Section and nameValue are required by-ref strings. An omitted Value is sent
        /// as the declared default, a single asterisk.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809798)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string XML([In][MarshalAs(UnmanagedType.BStr)] string Registry, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Root, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string key, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Section, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string nameValue, [MarshalAs(UnmanagedType.BStr)] [Optional][DefaultParameterValue("*")] [Out] [In] ref string Value);

        /// <summary>
        /// Buffer is a 32-bit int by value, and the result is a single-precision float.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809817)]
        float BufferCount([In] int Buffer, [Out] [In] ref short Ind, [Out] [In] ref short Srv);

        /// <summary>
        /// Pause defaults to 10 when omitted. The order of the DispId and MethodImpl attributes
        /// does not matter.
        /// </summary>
        [DispId(1610809819)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CallFilter([In] [Optional, DefaultParameterValue(10)] int Pause);

        /// <summary>
        /// Index is an input short, Ind and Srv are by-ref and Pwr is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809830)]
        void ReadDaikinMode([In] short Index, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);

        /// <summary>
        /// Command is a 32-bit int, and Value is a required by-ref BSTR.
        /// </summary>
        [DispId(1610809841)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadConfiguration([In] int Command, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Value, [Out] [In] ref short Ind, [Out] [In] ref short Srv);

        /// <summary>
        /// Same as HP_ReadConfiguration plus a required by-ref Pwr.
        /// </summary>
        [DispId(1610809842)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_WriteConfiguration([In] int Command, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Value, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);

        /// <summary>
        /// DayWeek is the input here, with Master and Node by-ref.
        /// </summary>
        [DispId(1610809843)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_ReadChrono([In] short DayWeek, [Out] [In] ref short Master, [Out] [In] ref short Node, [Out] [In] ref short Ind, [Out] [In] ref short Srv);

        /// <summary>
        /// Fifteen parameters, all shorts except Pwr. DayWeek comes after Hour1 to Hour8, not first
        /// as in HP_ReadChrono, so named arguments guard against misordering.
        /// </summary>
        [DispId(1610809844)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HP_WriteChrono([In] short Master, [Out] [In] ref short Node, [Out] [In] ref short Group, [Out] [In] ref short Hour1, [Out] [In] ref short Hour2, [Out] [In] ref short Hour3, [Out] [In] ref short Hour4, [Out] [In] ref short Hour5, [Out] [In] ref short Hour6, [Out] [In] ref short Hour7, [Out] [In] ref short Hour8, [Out] [In] ref short DayWeek, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);

        /// <summary>
        /// IS_Slave is a by-ref VARIANT_BOOL among the shorts, and Pwr is required.
        /// </summary>
        [DispId(1610809845)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetOneInputIO([In] short Num_Inp, [Out] [In] ref short MasterIO, [Out] [In] ref short SlaveIO, [Out] [In] ref bool IS_Slave, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);

        /// <summary>
        /// Mode is an unsigned byte by value. Attended defaults to false when omitted, and Pwr has
        /// a declared default.
        /// </summary>
        [DispId(1610809856)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_SetValue([In] byte Mode, [Out] [In] ref short Channel, [Out] [In] ref short Value, [Out] [In] ref short Delay1, [Out] [In] ref short Delay2, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [In] [Optional] ref bool Attended, [Optional] [MarshalAs(UnmanagedType.BStr)] [Out] [In] [DefaultParameterValue("")] ref string Pwr);

        /// <summary>
        /// Mode is a byte by value, with Channel, Ind and Srv by-ref.
        /// </summary>
        [DispId(1610809857)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_ReadValue([In] byte Mode, [Out] [In] ref short Channel, [Out] [In] ref short Ind, [Out] [In] ref short Srv);

        /// <summary>
        /// Signature is identical to DMX_ReadValue's.
        /// </summary>
        [DispId(1610809858)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_ReadDefaultValue([In] byte Mode, [Out] [In] ref short Channel, [Out] [In] ref short Ind, [Out] [In] ref short Srv);

        /// <summary>
        /// Value is a by-ref byte here, while DMX_SetValue's Value is a short.
        /// </summary>
        [DispId(1610809859)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_WriteDefaultValue([In] byte Mode, [Out] [In] ref short Channel, [Out] [In] ref byte Value, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [Out] [In] [DefaultParameterValue("")] ref string Pwr);

        /// <summary>
        /// Ind is input-only, and Pwr has a declared default.
        /// </summary>
        [DispId(1610809860)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DMX_Reset([In] short Ind, [Out] [In] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [Out] [In] [DefaultParameterValue("")] ref string Pwr);

        /// <summary>
        /// Ind is a 32-bit int here, while Data is a by-ref BSTR.
        /// </summary>
        [DispId(1610809871)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteValue([In] int XC_Code, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Data, [Out] [In] ref int Ind, [Out] [In] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [Out] [In] [DefaultParameterValue("")] ref string Pwr);

        /// <summary>
        /// Signature is identical to WriteValue's.
        /// </summary>
        [DispId(1610809872)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadValue([In] int XC_Code, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Data, [Out] [In] ref int Ind, [Out] [In] ref short Srv, [Optional] [MarshalAs(UnmanagedType.BStr)] [Out] [In] [DefaultParameterValue("")] ref string Pwr);

        /// <summary>
        /// Takes a 32-bit int and returns a Flag.
        /// </summary>
        [DispId(1610809873)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        Flag WordDecode([In] int WordValue);

        /// <summary>
        /// An omitted Master is passed as 5. An omitted Pwr has no declared default and goes as
        /// null.
        /// </summary>
        [DispId(1610809884)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Enabled_Phone([In][MarshalAs(UnmanagedType.BStr)] string NPhone, [Out] [In] ref short Activity, [Out] [In] ref int VAddress, [Out] [In] ref short Svr, [Out] [In] [Optional, DefaultParameterValue((short)5)] ref short Master, [MarshalAs(UnmanagedType.BStr)] [In] [Out] [Optional] ref string Pwr);

        /// <summary>
        /// MasterHP is a by-ref VARIANT_BOOL here, while CheckPhone, ReadPhone and DeleteAllPhone
        /// declare it as a short.
        /// </summary>
        [DispId(1610809885)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteGsmLog([In] int Ind, [Out] [In] ref short Srv, [Optional, DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr, [Optional] [Out] [In] ref bool MasterHP);

        /// <summary>
        /// An omitted NumLog is passed as 65535, and an omitted MasterHP as false.
        /// </summary>
        [DispId(1610809886)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadGsmLog([In] int Ind, [Out] [In] ref short Srv, [Optional, DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr, [Optional] [Out] [In] ref bool MasterHP, [Optional, DefaultParameterValue((int)65535)] [Out] [In] ref int NumLog);

        /// <summary>
        /// Ind is a by-ref 32-bit int, and MasterHP defaults to 0.
        /// </summary>
        [DispId(1610809887)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CheckPhone([In][MarshalAs(UnmanagedType.BStr)] string NPhone, [Out] [In] ref int Ind, [Out] [In] ref short Srv, [Out] [In] [Optional, DefaultParameterValue((short)0)] ref short MasterHP);

        /// <summary>
        /// Ind is an input int, and MasterHP defaults to 0.
        /// </summary>
        [DispId(1610809888)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ReadPhone([In] int Ind, [Out] [In] ref short Srv, [Out] [In] [Optional, DefaultParameterValue((short)0)] ref short MasterHP);

        /// <summary>
        /// Signature is identical to ReadPhone's.
        /// </summary>
        [DispId(1610809889)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteAllPhone([In] int Ind, [Out] [In] ref short Srv, [Out] [In] [Optional, DefaultParameterValue((short)0)] ref short MasterHP);

        /// <summary>
        /// Only NameFile is required. MyMonth is an optional by-ref byte, and MyYear and RootData
        /// are optional strings.
        /// </summary>
        [DispId(1610809890)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Log_Show([In][MarshalAs(UnmanagedType.BStr)] string NameFile, [Optional] [Out] [In] ref byte MyMonth, [Optional] [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string MyYear, [Optional] [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string RootData);

        /// <summary>
        /// Like Send_SMS, with an added by-ref Ind before Srv.
        /// </summary>
        [DispId(1610809898)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Send_SMS_HP([In][MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Msg, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);

        /// <summary>
        /// Takes and returns a 32-bit int, with no by-ref arguments.
        /// </summary>
        [DispId(1610809909)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int WordToInteger([In] int Valore);

        /// <summary>
        /// Same shape as WordToInteger. In C# its name must be written with the lowercase t.
        /// </summary>
        [DispId(1610809910)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int IntegertoWord([In] int Value);




        /// <summary>
        /// Like Enabled_Phone with an added by-ref TimeFrame. Master again defaults to 5.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809921)]
        void Enabled_PhonePass([In][MarshalAs(UnmanagedType.BStr)] string NPhone, [Out] [In] ref short Activity, [Out] [In] ref short TimeFrame, [Out] [In] ref int VAddress, [Out] [In] ref short Svr, [Out] [In] [Optional, DefaultParameterValue((short)5)] ref short Master, [Optional] [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);

        /// <summary>
        /// Ind is a by-ref 32-bit int here, and Pwr has a declared default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809932)]
        void Read_Band([In] short NBand, [Out] [In] ref int Ind, [Out] [In] ref short Srv, [Optional, DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);

        /// <summary>
        /// An omitted Pwr has no declared default and goes as null.
        /// </summary>
        [DispId(1610809933)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Band([In] short NBand, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string StartHour, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string StopHour, [Out] [In] ref short Address, [Out] [In] ref short Svr, [Optional] [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);

        /// <summary>
        /// Master is input-only, while Line, Ballast and Value are by-ref shorts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809944)]
        void DALI_OnOff_Ballast([In] short Master, [Out] [In] ref short Line, [Out] [In] ref short Ballast, [Out] [In] ref short Value, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Out] [In] [Optional, DefaultParameterValue("")] ref string Pwr);

        /// <summary>
        /// Identical to DALI_OnOff_Ballast except that Group replaces Ballast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809945)]
        void DALI_OnOff_Group([In] short Master, [Out] [In] ref short Line, [Out] [In] ref short Group, [Out] [In] ref short Value, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Out] [In] [Optional, DefaultParameterValue("")] ref string Pwr);

        /// <summary>
        /// level and Fade are by-ref bytes, so each is limited to 0 to 255.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809946)]
        void DALI_Dimmer_Ballast([In] short Master, [Out] [In] ref short Line, [Out] [In] ref short Ballast, [Out] [In] ref byte level, [Out] [In] ref byte Fade, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Out] [In] [Optional, DefaultParameterValue("")] ref string Pwr);

        /// <summary>
        /// Identical to DALI_Dimmer_Ballast except that Group replaces Ballast.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809947)]
        void DALI_Dimmer_Group([In] short Master, [Out] [In] ref short Line, [Out] [In] ref short Group, [Out] [In] ref byte level, [Out] [In] ref byte Fade, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Out] [In] [Optional, DefaultParameterValue("")] ref string Pwr);

        /// <summary>
        /// SceneL1 and SceneL2 are by-ref Array parameters, so the caller's array references may be
        /// replaced.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809948)]
        void DALI_Go_To_Scene([In] short Master, [Out] [In] ref Array SceneL1, [Out] [In] ref Array SceneL2, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Out] [In] [Optional, DefaultParameterValue("")] ref string Pwr);

        /// <summary>
        /// Takes an input Ind and a by-ref Srv.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809949)]
        void HP_ReadStatusDALI([In] short Ind, [Out] [In] ref short Srv);

        /// <summary>
        /// All five parameters are by-ref, including Master, which most methods take by value. Cmd
        /// is a 32-bit int.
        /// </summary>
        [DispId(1610809968)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string FillPacket([Out] [In] ref short Master, [Out] [In] ref short Node, [Out] [In] ref bool PacWrite, [Out] [In] ref int Cmd, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string subCmd);

        /// <summary>
        /// Zone is a by-ref short, and Value is a by-ref 32-bit int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809979)]
        void Set_Digital_AV([In] short Master, [Out] [In] ref short Zone, [Out] [In] ref int Value, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Out] [In] [Optional, DefaultParameterValue("")] ref string Pwr);

        /// <summary>
        /// Takes the parameters of Set_Digital_AV without Value and Pwr.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809980)]
        void Read_Digital_AV([In] short Master, [Out] [In] ref short Zone, [Out] [In] ref short Ind, [Out] [In] ref short Srv);

        /// <summary>
        /// Adds a by-ref Command short ahead of the int Value.
        /// </summary>
        [DispId(1610809981)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_Analog_AV([In] short Master, [Out] [In] ref short Zone, [Out] [In] ref short Command, [Out] [In] ref int Value, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Out] [In] [Optional, DefaultParameterValue("")] ref string Pwr);

        /// <summary>
        /// Takes the parameters of Set_Analog_AV without Value and Pwr.
        /// </summary>
        [DispId(1610809982)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Read_Analog_AV([In] short Master, [Out] [In] ref short Zone, [Out] [In] ref short Command, [Out] [In] ref short Ind, [Out] [In] ref short Srv);

        /// <summary>
        /// Scenery is a by-ref short, and Pwr has a declared default.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809983)]
        void Set_Scenery_AV([In] short Master, [Out] [In] ref short Scenery, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Out] [In] [Optional, DefaultParameterValue("")] ref string Pwr);

        /// <summary>
        /// IR_Command is a by-ref Array, so the caller's reference may be replaced.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809984)]
        void IR_Command_AV([In] short Master, [Out] [In] ref Array IR_Command, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Out] [In] [Optional, DefaultParameterValue("")] ref string Pwr);

        /// <summary>
        /// Takes only Master, Ind, Srv and a defaulted Pwr.
        /// </summary>
        [DispId(1610809995)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Reset_AV([In] short Master, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Out] [In] [Optional, DefaultParameterValue("")] ref string Pwr);




        /// <summary>
        /// Extends VirtualAddress with by-ref Master and Node, returning an int.
        /// </summary>
        [DispId(1610810011)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int VirtualCpu_Address([In] short CPU_Address, [Out] [In] ref short Master, [Out] [In] ref short Node, [Out] [In] ref short Srv);

        /// <summary>
        /// Value is input-only with a declared default, so StandbySvr can be called with no
        /// arguments. Code is an optional by-ref string.
        /// </summary>
        [DispId(1610810014)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool StandbySvr([In][MarshalAs(UnmanagedType.BStr)] [Optional, DefaultParameterValue("")] string Value, [MarshalAs(UnmanagedType.BStr)] [Out] [In] [Optional] ref string Code);

        /// <summary>
        /// Takes an input Ind and a by-ref Srv, returning nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810025)]
        void Status([In] short Ind, [Out] [In] ref short Srv);




        /// <summary>
        /// Bit is a by-ref byte and Value a by-ref VARIANT_BOOL, so both may change during the
        /// call.
        /// </summary>
        [DispId(1610810041)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int WriteBit([In] int Register, [Out] [In] ref byte Bit, [Out] [In] ref bool Value, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Out] [In] [Optional] ref string Code);





        /// <summary>
        /// Cmd is a short here, while FillPacket declares it as an int, so the same variable cannot
        /// serve both by reference.
        /// </summary>
        [DispId(1610810055)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SendFillPacked([In] short Master, [Out] [In] ref short Node, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Out] [In] ref short Cmd, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string subCmd, [Out] [In] ref bool SendWrite, [MarshalAs(UnmanagedType.BStr)] [Out] [In] [Optional, DefaultParameterValue("pippo")] ref string Pwr);

        /// <summary>
        /// Master is input-only, and Node, Ind and Srv are by-ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810066)]
        void SendEnabled([In] short Master, [Out] [In] ref short Node, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Out] [In] [Optional, DefaultParameterValue("")] ref string Pwr);

        /// <summary>
        /// An omitted Attachment takes its declared default, while an omitted Pwr has none and goes
        /// as null.
        /// </summary>
        [DispId(1610810084)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Service_Email([In][MarshalAs(UnmanagedType.BStr)] string Address, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Subject, [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Msg, [Out] [In] ref short Srv, [MarshalAs(UnmanagedType.BStr)] [Out] [In] [Optional, DefaultParameterValue("")] ref string Attachment, [MarshalAs(UnmanagedType.BStr)] [Out] [In] [Optional] ref string Pwr);

        /// <summary>
        /// Master is input-only and NBand is by-ref, unlike Read_Band where NBand goes in by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610810095)]
        void Read_BandPhonePass([In] short Master, [Out] [In] ref short NBand, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Optional, DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);

        /// <summary>
        /// Start and stop times go as four separate by-ref strings for hour and minute, unlike
        /// Set_Band's two.
        /// </summary>
        [DispId(1610810096)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Set_BandPhonePass([In] short Master, [Out] [In] ref short NBand, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string StartHour, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string StopHour, [Out] [In] [MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [Out] [In] ref short Ind, [Out] [In] ref short Srv, [Optional, DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] [Out] [In] ref string Pwr);
    }
}
