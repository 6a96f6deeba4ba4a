#pragma warning disable 1591

namespace Drive_Xcomm
{
    /// <summary>
    /// Interfaccia XComm (v28.0)
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("14D04E72-C6CF-47B6-B155-213619398843")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public interface XComm___v28
    {
    
        /// <summary>
        /// Read and write flag exposed as a property; it is the only property declared on the
        /// interface. Both accessors carry the same DispId because COM dispatch tells a property
        /// read from a property write by the kind of invocation, not by a separate identifier. The
        /// DispId must therefore stay identical on the property and on both accessors.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        bool DisabledServer
        {
            // The getter has no managed body: InternalCall together with ComImport means the
            // runtime forwards the read to the COM object under the shared DispId.
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // The setter is forwarded the same way. The param-level In attribute marshals the new
            // value one way only, to the COM side, so nothing is copied back to the caller.
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
    
        /// <summary>
        /// Abilita una card, attivazione  monostabile (1 sec)
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809350)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Enabled_Card([System.Runtime.InteropServices.In()] int NCard, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Activity, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int VAddress, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Svr, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref short Delay);
    
        /// <summary>
        /// Verifica se una card  stata abilitata con successo
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809351)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadCard([System.Runtime.InteropServices.In()] int VAddress, 
                      [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Svr, 
                      [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Connette applicazione ad un server remoto
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809352)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ConnectSRV();
    
        /// <summary>
        /// Connette il Logbook a XServer
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809353)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ConnectWS();
    
        /// <summary>
        /// Invia SMS
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809359)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Send_SMS([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string PhoneNumber, 
                      [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, 
                      [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                      [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Invia una E-Mail
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809360)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Send_E_Mail([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Invia un FAX
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809361)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Send_Fax([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FaxNumber, 
                      [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, 
                      [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                      [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Voce Diretta
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809367)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object LocalVoice([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref short Voice);
    
        /// <summary>
        /// Voce sul server
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809368)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object VoiceOnTheNet([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg, 
                             [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref short Voice);
    
        /// <summary>
        /// Scrive messaggio su Socket
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809375)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object WriteSocket([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string IP, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int Port, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref short Srv);

        /// <summary>
        /// Invia la password permanente
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809382)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string SendPassword([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Pass);

        /// <summary>
        /// Legge il numero di transiti di una card scritta con NetCard
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809389)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadNumTransAux([System.Runtime.InteropServices.In()] short VAddress, 
                             [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
        /// <summary>
        /// Legge il log scritto da NetCard
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809390)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadLogCard([System.Runtime.InteropServices.In()] int VAddress, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int Srv);
    
        /// <summary>
        /// Cancella la memoria della flash della card
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809391)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DeleteAllMemoryAux([System.Runtime.InteropServices.In()] int VAddress, 
                                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int Srv, 
                                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Restituisce il numero di server abilitati
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809399)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short MaxSrv();
    
        /// <summary>
        /// Restituisce il numero di PLC abilitati
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809400)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short MaxPlc();
    
        /// <summary>
        /// Restituisce i parametri PLC del sottosistema specificato
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809401)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int PlcType([System.Runtime.InteropServices.In()] short Ind, 
                    [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
        /// <summary>
        /// Restituisce il valore corrente della variabile simulata oppure il suo stato (ON), (OFF)
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809402)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int DT([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, 
               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref bool ShortDt, 
               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, 
               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
        /// <summary>
        /// Legge la memoria WK0
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809403)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string WK0([System.Runtime.InteropServices.In()] short Address, 
                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, 
                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
        /// <summary>
        /// Legge il valore di un ingresso simulato, restituendo il valore della variabile IN(ON), (OFF)
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809406)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool PLC_IN([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, 
                    [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                    [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
        /// <summary>
        /// Come PLC_IN, solo che legge le variabili OUT
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809407)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool PLC_OUT([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, 
                     [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                     [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
        /// <summary>
        /// Esegue la scrittura di una variabile simulata
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809410)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool WR([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
        /// <summary>
        /// Legge una variabile simulata
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809411)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SV([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, 
               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, 
               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
        /// <summary>
        /// Legge lo stato di una variabile global
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809412)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int EV([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, 
               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
        /// <summary>
        /// Legge la memoria WK1
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809413)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string WK1([System.Runtime.InteropServices.In()] short Address, 
                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, 
                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
        /// <summary>
        /// Legge lo stato di una variabile di memoria warm
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809414)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool MX([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
        /// <summary>
        /// Legge lo stato di una variabile di memoria hot
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809415)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool MY([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
        /// <summary>
        /// Legge lo stato del registro di stato indicato da Addres.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809416)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool IH([System.Runtime.InteropServices.In()] short Address, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
        /// <summary>
        /// Restituisce lo stato del registro OH indicato da Address
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809417)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool OH([System.Runtime.InteropServices.In()] short Address, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
        /// <summary>
        /// Legge lo stato di una variabile di memoria half long
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809420)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool WL([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
        /// <summary>
        /// Legge il tempo di una variabile simulata
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809421)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int LDT([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref bool ShortDt, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
        /// <summary>
        /// Resetta ingresso simulato su K0
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809422)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool K0([System.Runtime.InteropServices.In()] short Ind, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
        /// <summary>
        /// Resetta variabile globale su K1
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809423)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool K1([System.Runtime.InteropServices.In()] short Ind, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
        /// <summary>
        /// Legge un tag di un device connesso a XServer
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809439)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string DataPoint([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Point, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
        /// <summary>
        /// Manda messaggio a Logbook
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809455)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string Send_Log([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg);
    
        /// <summary>
        /// Restituisce il massimo numero di contatori
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809463)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short MaxEny();
    
        /// <summary>
        /// Legge il valore numero di elementi del contatore specificato
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809472)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string EnergyData([System.Runtime.InteropServices.In()] short Ind, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
        /// <summary>
        /// Visualizza il log del contatore desiderato
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809473)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string AuxEnergy([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
        /// <summary>
        /// Forza il CPU address da utilizzare sul server
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809474)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short CPU_Address([System.Runtime.InteropServices.In()] short Address, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);

        /// <summary>
        /// Abilita una card, attivazione a livelli alti o bassi
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809482)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short Local_card([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Num_card, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string level, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Ora, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string XData1, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string XData2);
    
        /// <summary>
        /// Imposta il limite orario di una delle 3 fasce
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809483)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_Fasce([System.Runtime.InteropServices.In()] short Num_Fascia, 
                       [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Inizio, 
                       [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Fine, 
                       [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Address, 
                       [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Svr, 
                       [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Simula il segnale Busy dei sistemi Prinolor-Net e TopKey
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809491)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Busy([System.Runtime.InteropServices.In()] int Code, 
                  [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                  [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data);

        /// <summary>
        /// Richiede immagine frame al server
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809492)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void FrameCapture([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string NameFile, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref short Srv);

        /// <summary>
        /// Richiede capture video al server
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809493)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void VideoCapture([System.Runtime.InteropServices.In()] short TimeRecorder, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string NameFile, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref short Srv);
    
        /// <summary>
        /// Imposta il limite superiore di un contatore 
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809494)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetUpperLimit([System.Runtime.InteropServices.In()] short Value, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref short Srv);
    
        /// <summary>
        /// Imposta il limite Inferiore di un contatore 
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809495)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetLowerLimit([System.Runtime.InteropServices.In()] short Value, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref short Srv);
    
        /// <summary>
        /// Esegue una videoripresa
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809496)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MyVideo([System.Runtime.InteropServices.In()] int Destination, 
                     [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string NameFile, 
                     [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref short Srv);
    
        /// <summary>
        /// Forza l'Address virtuale da usare sul server
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809502)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int VirtualAddress([System.Runtime.InteropServices.In()] short CPU_Address, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
        /// <summary>
        /// Legge lo stato di un processo di XServer
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809507)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.R4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        float TaskTime([System.Runtime.InteropServices.In()] int Process, 
                       [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
        /// <summary>
        /// Shell SysCnf di XServer
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809508)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string SysCnf([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Command);
       
        /// <summary>
        /// Legge lo stato di una variabile simulata
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809521)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string MSV([System.Runtime.InteropServices.In()] short Address, 
                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);

        /// <summary>
        /// Legge lo stato di una variabile globale
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809522)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string MEV([System.Runtime.InteropServices.In()] short Address, 
                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, 
                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
        /// <summary>
        /// Resetta un ingresso
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809530)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ResetInput([System.Runtime.InteropServices.In()] short Ind, 
                        [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                        [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Forza uscite di cassaforte
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809538)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetLedPRX([System.Runtime.InteropServices.In()] short ValueLed, 
                       [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short ValueBuzzer, 
                       [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                       [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                       [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Resetta un singolo ingresso
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809546)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ResetOneInput([System.Runtime.InteropServices.In()] short Num_Inp, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Comanda il Buzzer dello Step Display
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809554)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteDSPBuzzer([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short TimeOFF, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Comanda il Backlight dello Step Display
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809555)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteDSPBackLight([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short TimeOFF, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Invia un messaggio di testo allo Step Display
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809556)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DSPWriteMsg([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Num_Line, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short LineMode, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short BuzzMode, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short BuzzTime, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short LedMode, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short LedTime, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Invia un messaggio multi riga a 3 righe
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809557)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DSPWrite3Msg([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string MsgL1, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL2, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL3, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short LineMode, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short BuzzMode, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short BuzzTime, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short LedMode, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short LedTime, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Invia un messaggio multi riga a 4 righe
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809558)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DSPWrite4Msg([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string MsgL1, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL2, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL3, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MsgL4, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short LineMode, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short BuzzMode, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short BuzzTime, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short LedMode, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short LedTime, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Legge il messaggio di testo dal display step di un canale
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809559)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadDisplay([System.Runtime.InteropServices.In()] short Ind, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Reset pulsanti DSP
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809567)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ResetButtonDSP([System.Runtime.InteropServices.In()] short Button, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Imposta il valore di una cella di setup a ram
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809584)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string SysCnfAux([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Command, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
    
        /// <summary>
        /// Imposta il valore di una cella di setup a ram nel contesto corrente del PLC
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809585)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string SysCnfPlc([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Command, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
    
        /// <summary>
        /// Imposta il nome di un processo di classeX
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809586)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ProcessName([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name);
   
        /// <summary>
        /// Imposta tutte le variabili di uscita di un PLC
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809594)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetAllOutput([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string WordOut, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Set Sub Code per variabile simulata
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809595)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SubCode([System.Runtime.InteropServices.In()] int Code, 
                     [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                     [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                     [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, 
                     [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Legge il log di Cassaforte
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809596)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadLogCassaforte([System.Runtime.InteropServices.In()] short Value, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Programma una card di Cassaforte
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809618)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string WriteCard([System.Runtime.InteropServices.In()] int CodeImp, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CardNum, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short level, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string FlagControl, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string DateScad, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string HourScad, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Timeframes, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref int Data1, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref int Data2);

        /// <summary>
        /// Attiva l'output di una Cassaforte
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809627)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteValidCode([System.Runtime.InteropServices.In()] int CodeA, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short LivA, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref int CodeB, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref short LivB);
    
        /// <summary>
        /// Spedisce dati di processo
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809638)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string MDT([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, 
                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string value1, 
                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string value2, 
                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code, 
                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string value3, 
                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value4, 
                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value5, 
                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value6, 
                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value7, 
                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value8);

        /// <summary>
        /// Scrive un registro di uscita
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809647)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetOutPrx([System.Runtime.InteropServices.In()] int Value, 
                       [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                       [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                       [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Legge lo stato di una variabile di Output
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809662)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool WY([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, 
                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
        /// <summary>
        /// Legge l'ultimo bit scritto dal canale selezionato
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809671)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.U1)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte ByteDecode([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string CodeByte);

        /// <summary>
        /// Invia comando di scenario
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809680)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CommandScene([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Legge un dimmer
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809681)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadDimmer([System.Runtime.InteropServices.In()] short Ind, 
                        [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);

        /// <summary>
        /// Scrive in un dimmer il valore corrente
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809682)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteDimmer([System.Runtime.InteropServices.In()] short Register, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Value, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Avvia l'applicazione come XServer
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809691)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void StartServer();
    
        /// <summary>
        /// Avvia l'applicazione come Stazione di Lavoro
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809692)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void StartWorkstation();
    
        /// <summary>
        /// Cerca un'applicazione per nome
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809693)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int SerchApp([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string myName, 
                     [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool ISActive);
    
        /// <summary>
        /// Imposta il blocco del mouse sullo schermo di applicazione
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809719)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void LockMouse([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object lForm);
    
        /// <summary>
        /// Resetta il blocco mouse  impostato con LockMouse 
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809720)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void UnlockMouse();
    
        /// <summary>
        /// Resetta processo esterno
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809737)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool Ext_Process_Flag([System.Runtime.InteropServices.In()] short Flag, 
                              [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                              [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
    
        /// <summary>
        /// Scrive una configurazione in EEprom
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809746)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteEnabledCnfDSP([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, 
                                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Scrive una configurazione in EEprom
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809747)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteDSPSetting([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Code, 
                             [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                             [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                             [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Comanda Multimedia Player
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809756)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MultimediaPlayer([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Cmd, 
                              [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Id, 
                              [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                              [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
    
        /// <summary>
        /// Legge o scrive una chiave del registro di sistema Win32
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809758)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string IntSyswin([System.Runtime.InteropServices.In()] short key, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string name1, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string name2, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string nameValue, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
    
        /// <summary>
        /// Restituisce il valore del contatore in ingresso 1
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809768)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string CounterIn1([System.Runtime.InteropServices.In()] short Ind, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
        /// <summary>
        /// Restituisce il valore del contatore in ingresso 2
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809769)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string CounterIn2([System.Runtime.InteropServices.In()] short Ind, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
        /// <summary>
        /// Restituisce il valore del contatore in ingresso 3
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809770)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string CounterIn3([System.Runtime.InteropServices.In()] short Ind, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
       
        /// <summary>
        /// Scarica il contatore
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809771)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadCounter([System.Runtime.InteropServices.In()] short Ind, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
        /// <summary>
        /// Restituisce la release dell'oggetto Drive_Xcomm.DLL
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809772)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string ObjVersion();
    
        /// <summary>
        /// Legge un tag o un intera parola su un canale simulato di HP
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809787)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int DTHP([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, 
                 [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short NumReg, 
                 [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                 [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                 [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, 
                 [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
        /// <summary>
        /// Legge una variabile HP di input
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809788)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        Flag HP_ReadIO([System.Runtime.InteropServices.In()] short Address, 
                       [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                       [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);

        /// <summary>
        /// Imposta o legge un parametro in formato Xml
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809798)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string XML([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Registry, 
                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Root, 
                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string key, 
                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Section, 
                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string nameValue, 
                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("*")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value);
    
        /// <summary>
        /// Carica buffer
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809817)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.R4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        float BufferCount([System.Runtime.InteropServices.In()] int Buffer, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
        /// <summary>
        /// Cedi il controllo a XServer
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809819)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CallFilter(
                        [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(10)] int Pause);
    
        /// <summary>
        /// Legge la modalit di funzionamento
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809830)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadDaikinMode([System.Runtime.InteropServices.In()] short Index, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Legge comando ai PLC/Contatori Hyper Plus
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809841)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HP_ReadConfiguration([System.Runtime.InteropServices.In()] int Command, 
                                  [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, 
                                  [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                                  [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
        /// <summary>
        /// Comanda PLC/Contatori Hyper Plus
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809842)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HP_WriteConfiguration([System.Runtime.InteropServices.In()] int Command, 
                                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Value, 
                                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Legge la variabile di scrittura della cronocomandata
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809843)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HP_ReadChrono([System.Runtime.InteropServices.In()] short DayWeek, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Master, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Node, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
        /// <summary>
        /// Scrive la variabile di scrittura della cronocomandata
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809844)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HP_WriteChrono([System.Runtime.InteropServices.In()] short Master, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Node, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Group, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Hour1, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Hour2, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Hour3, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Hour4, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Hour5, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Hour6, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Hour7, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Hour8, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short DayWeek, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Resetta un ingresso IO di Comando Hyper
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809845)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ResetOneInputIO([System.Runtime.InteropServices.In()] short Num_Inp, 
                             [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short MasterIO, 
                             [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short SlaveIO, 
                             [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool IS_Slave, 
                             [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                             [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                             [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Scrive il valore di un canale DMX o di un Gruppo. Value = [0-255]. 
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809856)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DMX_SetValue([System.Runtime.InteropServices.In()] byte Mode, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Channel, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Value, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Delay1, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Delay2, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref bool Attended, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Legge il valore di un canale DMX o di un Gruppo. 
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809857)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DMX_ReadValue([System.Runtime.InteropServices.In()] byte Mode, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Channel, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
        /// <summary>
        /// Legge il valore di DMX di default. 
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809858)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DMX_ReadDefaultValue([System.Runtime.InteropServices.In()] byte Mode, 
                                  [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Channel, 
                                  [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                                  [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
        /// <summary>
        /// Imposta il valore di DMX di default. 
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809859)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DMX_WriteDefaultValue([System.Runtime.InteropServices.In()] byte Mode, 
                                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Channel, 
                                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref byte Value, 
                                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                                   [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Azzera l'ingresso.  
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809860)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DMX_Reset([System.Runtime.InteropServices.In()] short Ind, 
                       [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                       [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Codifica un valore in base alla codice di decodifica ricevuto
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809871)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void WriteValue([System.Runtime.InteropServices.In()] int XC_Code, 
                        [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data, 
                        [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int Ind, 
                        [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                        [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Legge il valore di un ingresso codificato
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809872)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadValue([System.Runtime.InteropServices.In()] int XC_Code, 
                       [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Data, 
                       [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int Ind, 
                       [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                       [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Codifica un dato in un formato [A], [B], [C]
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809873)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        Flag WordDecode([System.Runtime.InteropServices.In()] int WordValue);

        /// <summary>
        /// Abilita una card, attivazione  monostabile (1 sec)
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809884)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Enabled_Phone([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Activity, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int VAddress, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Svr, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue((short)5)] ref short Master, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Cancella il log del gsm
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809885)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DeleteGsmLog([System.Runtime.InteropServices.In()] int Ind, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref bool MasterHP);

        /// <summary>
        /// Legge il log del gsm
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809886)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadGsmLog([System.Runtime.InteropServices.In()] int Ind, 
                        [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                        [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr, 
                        [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref bool MasterHP, 
                        [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(65535)] ref int NumLog);
    
        /// <summary>
        /// Verifica numero con fotocellula
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809887)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CheckPhone([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone, 
                        [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int Ind, 
                        [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                        [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue((short)0)] ref short MasterHP);
    
        /// <summary>
        /// Legge tutti wl'et dati del supervisore
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809888)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ReadPhone([System.Runtime.InteropServices.In()] int Ind, 
                       [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                       [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue((short)0)] ref short MasterHP);
    
        /// <summary>
        /// Cancella tutti i dati del supervisore
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809889)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DeleteAllPhone([System.Runtime.InteropServices.In()] int Ind, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue((short)0)] ref short MasterHP);
    
        /// <summary>
        /// Visualizza il log di un giorno a scelta
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809890)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Log_Show([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string NameFile, 
                      [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref byte MyMonth, 
                      [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string MyYear, 
                      [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string RootData);

        /// <summary>
        /// Invia SMS da Hyper plus
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809898)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Send_SMS_HP([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string PhoneNumber, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Converte Word in integer
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809909)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int WordToInteger([System.Runtime.InteropServices.In()] int Valore);
    
        /// <summary>
        /// Converte Integer in Word
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809910)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int IntegertoWord([System.Runtime.InteropServices.In()] int Value);

        /// <summary>
        /// Abilita una card, attivazione a terra
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809921)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Enabled_PhonePass([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string NPhone, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Activity, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short TimeFrame, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int VAddress, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Svr, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue((short)5)] ref short Master, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Legge la banda fotovoltaica  del canale
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809932)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Read_Band([System.Runtime.InteropServices.In()] short NBand, 
                       [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int Ind, 
                       [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                       [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Scrive la banda fotovoltaica  del canale
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809933)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_Band([System.Runtime.InteropServices.In()] short NBand, 
                      [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StartHour, 
                      [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StopHour, 
                      [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Address, 
                      [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Svr, 
                      [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Imposta un Ballast in test o priamry function on/off
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809944)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DALI_OnOff_Ballast([System.Runtime.InteropServices.In()] short Master, 
                                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Line, 
                                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ballast, 
                                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Value, 
                                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Imposta un Gruppo in test o priamry function on/off
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809945)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DALI_OnOff_Group([System.Runtime.InteropServices.In()] short Master, 
                              [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Line, 
                              [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Group, 
                              [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Value, 
                              [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                              [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                              [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Imposta un Ballast in test o priamry function dimmer
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809946)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Ballast([System.Runtime.InteropServices.In()] short Master, 
                                 [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Line, 
                                 [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ballast, 
                                 [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref byte level, 
                                 [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref byte Fade, 
                                 [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                                 [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                                 [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Imposta un Gruppo in test o priamry function dimmer
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809947)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DALI_Dimmer_Group([System.Runtime.InteropServices.In()] short Master, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Line, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Group, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref byte level, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref byte Fade, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Comanda lo scenario su dei gruppi
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809948)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DALI_Go_To_Scene([System.Runtime.InteropServices.In()] short Master, 
                              [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref System.Array SceneL1, 
                              [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref System.Array SceneL2, 
                              [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                              [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                              [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Legge la registrazione 8 per scoprire se ci sono errori sulla linea DALI
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809949)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HP_ReadStatusDALI([System.Runtime.InteropServices.In()] short Ind, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
        /// <summary>
        /// Riempie un pacchetto utilizzato per comandare DALI HP
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809968)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string FillPacket([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Master, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Node, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool PacWrite, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int Cmd, 
                          [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string subCmd);
    
        /// <summary>
        /// Imposta uscite DIGITALI di un Audio/Video Control
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809979)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_Digital_AV([System.Runtime.InteropServices.In()] short Master, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Zone, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int Value, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Restituisce il valore di INPUT DIGITALI di un Audio/Video Control
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809980)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Read_Digital_AV([System.Runtime.InteropServices.In()] short Master, 
                             [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Zone, 
                             [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                             [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
        /// <summary>
        /// Imposta uscite ANALOGICHE di un Audio/Video Control
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809981)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_Analog_AV([System.Runtime.InteropServices.In()] short Master, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Zone, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Command, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int Value, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Read counterpart of Set_Analog_AV. It takes the same Master, Zone and Command
        /// coordinates, but has no Value argument and no password. The method returns void, so the
        /// by-ref Zone, Command, Ind and Srv arguments are the only values the signature lets the
        /// callee hand back. Callers should re-read those variables after the call rather than
        /// assume they keep the values passed in.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809982)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Read_Analog_AV([System.Runtime.InteropServices.In()] short Master, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Zone, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Command, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
        /// <summary>
        /// Imposta lo scenario da richiamare su di un Audio/Video Control
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809983)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_Scenery_AV([System.Runtime.InteropServices.In()] short Master, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Scenery, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Imposta il comando da imparare a ricevere su di un Audio/Video Control
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809984)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void IR_Command_AV([System.Runtime.InteropServices.In()] short Master, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref System.Array IR_Command, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Effettua reset a Audio/Video Control
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809995)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Reset_AV([System.Runtime.InteropServices.In()] short Master, 
                      [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                      [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                      [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Utilizata inserire il virtual address del canale
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610810011)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int VirtualCpu_Address([System.Runtime.InteropServices.In()] short CPU_Address, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Master, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Node, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
        /// <summary>
        /// Effettua lo Stand By dello Step Display
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610810014)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool StandbySvr(
                        [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value, 
                        [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);
    
        /// <summary>
        /// Visualizza la comunicazione applicativa
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610810025)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Status([System.Runtime.InteropServices.In()] short Ind, 
                    [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv);
    
        /// <summary>
        /// Scrive il valore di un bit di un registro
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610810041)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int WriteBit([System.Runtime.InteropServices.In()] int Register, 
                     [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref byte Bit, 
                     [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool Value, 
                     [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                     [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                     [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Code);

        /// <summary>
        /// Metodo per la spedizione dei pacchetti verso la testa di bus
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610810055)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SendFillPacked([System.Runtime.InteropServices.In()] short Master, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Node, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Cmd, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string subCmd, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool SendWrite, 
                            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("pippo")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Metodo per comandare l'abilitazione delle card
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610810066)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SendEnabled([System.Runtime.InteropServices.In()] short Master, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Node, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                         [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Spedisce una lista di destinatari la lista scritta nel service damail
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610810084)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Service_Email([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Address, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Subject, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Msg, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Attachment, 
                           [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

        /// <summary>
        /// Read counterpart of Set_BandPhonePass, which follows it. It identifies a band by Master
        /// and NBand only and carries none of the start and stop hour or minute strings. Pwr is
        /// optional: if it is omitted, the DefaultParameterValue attribute supplies an empty
        /// string. The other arguments are by-ref In/Out and must be passed as variables.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610810095)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Read_BandPhonePass([System.Runtime.InteropServices.In()] short Master, 
                                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short NBand, 
                                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                                [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);
    
        /// <summary>
        /// Imposta i valori con password basati su N  Band Phone password, che determinano intervalli di tempo specificati da una Orario Iniziale e Finale.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610810096)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Set_BandPhonePass([System.Runtime.InteropServices.In()] short Master, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short NBand, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StartHour, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StartMinute, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StopHour, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string StopMinute, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Ind, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref short Srv, 
                               [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Pwr);

    }
}
#pragma warning restore 1591
