namespace Drive_Xcomm
{
    using System;
    using System.Diagnostics.CodeAnalysis;
    using System.Diagnostics;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    
    
    /// <summary>
    /// COM import of the server's automation interface; the CLR never implements it, so every call
    /// goes to the registered COM object that has this GUID. No InterfaceType attribute is given,
    /// so the interface defaults to dual. Calls can bind through the vtable, and the member order
    /// here must match the server's order slot for slot. Inserting, removing or reordering members
    /// shifts every later slot, and vtable calls then reach the wrong method without any error.
    /// Every DispId must also equal the server's dispatch id, or late-bound callers reach the wrong
    /// member. Flag value 16 is TypeLibTypeFlags.FHidden, copied from the type library.
    /// </summary>
    [GuidAttribute("B29B2A91-A488-4381-9FE8-2CE936D11BAD")]
    [ComImport()]
    [TypeLibType(((short)(16)))]
    public interface XComm___v69
    {
        
        /// <summary>
        /// Contiene true in caso di accesso all'opera in modalita' demo
        /// </summary>
        [DispId(1745027072)]
        bool DisabledServer
        {
            // InternalCall with the Runtime code type means there is no managed body; the runtime
            // marshals the call through to the COM object. Get and set share one DispId because
            // COM property get and put use the same dispatch id and differ only by invoke kind.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1745027072)]
            get;
            // The setter's value is marked In only, so it goes to the server and nothing is
            // marshalled back. The property cannot be used to read a value the server changes
            // during the set.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1745027072)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Permette di verificare l'attivazione di una scheda I/O, la tensione e la corrente di utilizzo
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809350)]
        void Enabled_Card([In()] int NCard, [In()] [Out()] ref short Activity, [In()] [Out()] ref int VAddress, [In()] [Out()] ref short Svr, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In()] [Out()] [Optional()] ref short Delay);
        
        /// <summary>
        /// Leggo il monitoring di una scheda I/O all'indirizzo virtuale indicato
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809351)]
        void ReadCard([In()] int VAddress, [In()] [Out()] ref short Svr, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Permette di verificare la connessione con il programma Server
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809352)]
        bool ConnectSRV();
        
        /// <summary>
        /// Permette di verificare la connessione con il sistema SYSWIN
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809353)]
        bool ConnectWS();
        
        /// <summary>
        /// Permette di inviare un messaggio attravero la porta seriale GSM del server
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809359)]
        void Send_SMS([In()] [MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Permette di inviare un messaggio di posta elettronica attravero la leggo il monitoring di una scheda I/O all'indirizzo virtuale indicato porta di rete del server
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809360)]
        void Send_E_Mail([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Permette di inviare un messaggio attravero la porta seriale GSM del server
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809361)]
        void Send_Fax([In()] [MarshalAs(UnmanagedType.BStr)] string FaxNumber, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Permette di visualizzare un messaggio vocale sulla scheda audio utilizzando la funzione di Microsoft Microsoft Speach SDK
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809367)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object LocalVoice([In()] [MarshalAs(UnmanagedType.BStr)] string Msg, [In()] [Out()] [Optional()] ref short Voice);
        
        /// <summary>
        /// Permette di visualizzare un messaggio vocale sulla scheda audio utilizzando la funzione di Microsoft Microsoft Speach SDK servendo una porta di rete sulla quale si connettono i client per ricevere l'audio
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809368)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object VoiceOnTheNet([In()] [MarshalAs(UnmanagedType.BStr)] string Msg, [In()] [Out()] [Optional()] ref short Voice);
        
        /// <summary>
        /// Permette di scrivere sulla porta di rete 7 la stringa [XCLOGOUT] per effettuare la chiusura remota del programma
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809375)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object WriteSocket([In()] [MarshalAs(UnmanagedType.BStr)] string IP, [In()] [Out()] ref int Port, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] [Optional()] ref short Srv);
        
        /// <summary>
        /// Permette di inviare al Server la Password utilizzata nel programma Workstation per le variabili di sistema (Es.:C71-&gt;32)
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809382)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SendPassword([In()] [MarshalAs(UnmanagedType.BStr)] string Pass);
        
        /// <summary>
        /// Leggo il numero di transiti
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809389)]
        void ReadNumTransAux([In()] short VAddress, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Leggo il log del card server
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809390)]
        void ReadLogCard([In()] int VAddress, [In()] [Out()] ref int Srv);
        
        /// <summary>
        /// 
        ///                         Cancella una scheda di memoria
        ///
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809391)]
        void DeleteAllMemoryAux([In()] int VAddress, [In()] [Out()] ref int Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Leggo il numero massimo di Server gestiti dall'opera
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809399)]
        short MaxSrv();
        
        /// <summary>
        /// Leggo il numero massimo di PLC gestiti dall'opera
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809400)]
        short MaxPlc();
        
        /// <summary>
        /// Restituisce il tipo della CPU
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809401)]
        int PlcType([In()] short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Leggo il valore di una DT
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809402)]
        int DT([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] ref bool ShortDt, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Legge il valore di un work
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809403)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK0([In()] short Address, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Leggo il valore di un ingresso
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809406)]
        bool PLC_IN([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Leggo il valore dell'uscita
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809407)]
        bool PLC_OUT([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Setto un work Bit
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809410)]
        bool WR([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Scrivo un valore in una DT
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809411)]
        int SV([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Permette di verificare quale PLC è responsabile di un DT virtuale
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809412)]
        int EV([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Setto un work word
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809413)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string WK1([In()] short Address, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Metodo completamente sostituito da evento interno OnMX
        ///
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809414)]
        bool MX([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Metodo completamente sostituito da evento interno OnMY
        ///
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809415)]
        bool MY([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Metodo completamente sostituito da evento interno OnIH
        ///
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809416)]
        bool IH([In()] short Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Metodo completamente sostituito da evento interno OnOH
        ///
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809417)]
        bool OH([In()] short Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Metodo completamente sostituito da evento interno OnWL
        ///
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809420)]
        bool WL([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Metodo completamente sostituito da evento interno OnLDT
        ///
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809421)]
        int LDT([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] ref bool ShortDt, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Metodo completamente sostituito da evento interno OnK0
        ///
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809422)]
        bool K0([In()] short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Metodo completamente sostituito da evento interno OnK1
        ///
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809423)]
        bool K1([In()] short Ind, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Permette di caricare un valore nella cassaforte in uso
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809439)]
        string DataPoint([In()] [MarshalAs(UnmanagedType.BStr)] string Point, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Scrive un log sul programma Server 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809455)]
        string Send_Log([In()] [MarshalAs(UnmanagedType.BStr)] string Msg);
        
        /// <summary>
        /// leggo il numero massimo di stazioni di energia
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809463)]
        short MaxEny();
        
        /// <summary>
        /// permette di leggere i dati relativi al rendimento corrente su una scheda di Energy.Log
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809472)]
        string EnergyData([In()] short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// permette di leggere i dati relativi ai contatori ausiliari dei rendimenti energetici cumulativi su una scheda di Energy.Log
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809473)]
        string AuxEnergy([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// permette di effettuare la conversione da indirizzo a ind
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809474)]
        short CPU_Address([In()] short Address, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// comando che permette di calcolare il numero di ind a partire da un numero di scheda e opzionalmente da una password per la visualizzazione dei dati di log
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809482)]
        short Local_card([In()] [MarshalAs(UnmanagedType.BStr)] string Num_card, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string level, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Data, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Ora, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string XData1, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string XData2);
        
        /// <summary>
        /// permette di impostare la fascia di anonimizzazione su una scheda di Smart Card Register
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809483)]
        void Set_Fasce([In()] short Num_Fascia, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Inizio, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Fine, [In()] [Out()] ref short Address, [In()] [Out()] ref short Svr, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Riesco a lavorare quando un altra applicazione sta utilizzando il programma server
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809491)]
        void Busy([In()] int Code, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Data);
        
        /// <summary>
        /// Permette di effettuare un frame capture utilizzando il sistema XCamera
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809492)]
        void FrameCapture([In()] [MarshalAs(UnmanagedType.BStr)] string NameFile, [In()] [Out()] [Optional()] ref short Srv);
        
        /// <summary>
        /// Permette di effettuare una Video capture di X secondi utilizzando il sistema XCamera
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809493)]
        void VideoCapture([In()] short TimeRecorder, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In()] [Out()] [Optional()] ref short Srv);
        
        /// <summary>
        /// permette di impostare il valore di umidita' di soglia massima di umidita'
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809494)]
        void SetUpperLimit([In()] short Value, [In()] [Out()] [Optional()] ref short Srv);
        
        /// <summary>
        /// permette di impostare il valore di umidita' di soglia minima di umidita'
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809495)]
        void SetLowerLimit([In()] short Value, [In()] [Out()] [Optional()] ref short Srv);
        
        /// <summary>
        /// Permette di lanciare un proprio programma Video dopo l'esecuzione di un Video o del FrameCapture
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809496)]
        void MyVideo([In()] int Destination, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string NameFile, [In()] [Out()] [Optional()] ref short Srv);
        
        /// <summary>
        /// permette di effettuare la conovrsione da CPU_Address 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809502)]
        int VirtualAddress([In()] short CPU_Address, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Restituisce il tempo di calcolo dei task
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809507)]
        float TaskTime([In()] int Process, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Permette di leggere e scrivere la configurazione del programma XCOMM66
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809508)]
        string SysCnf([In()] [MarshalAs(UnmanagedType.BStr)] string Command);
        
        /// <summary>
        /// metodo per una lettura agevolata di una variabile attraverso la sua etichetta variabile (soltanto per word)
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809521)]
        string MSV([In()] short Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// metodo per una lettura agevolata di una variabile attraverso la sua etichetta variabile (soltanto per word)
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809522)]
        string MEV([In()] short Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Metodo che permette di effettuare un reset singolo di un determinato ingresso del sistema (dig,..)
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809530)]
        void ResetInput([In()] short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Attiva sia il LED e il BUZZER sulla tabella di prossimita'
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809538)]
        void SetLedPRX([In()] short ValueLed, [In()] [Out()] ref short ValueBuzzer, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Metodo che permette di effettuare un reset di tutti gli ingressi digitali presenti sulla scheda I/O ad indirizzo Ind
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809546)]
        void ResetOneInput([In()] short Num_Inp, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Metodo per rilasciare il buzer nella rele display
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809554)]
        void WriteDSPBuzzer([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] ref short TimeOFF, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Metodo per accendere backlight rele display
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809555)]
        void WriteDSPBackLight([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] ref short TimeOFF, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Metodo per scrivere una stringa nukkl rele display
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809556)]
        void DSPWriteMsg([In()] [MarshalAs(UnmanagedType.BStr)] string Msg, [In()] [Out()] ref short Num_Line, [In()] [Out()] ref short LineMode, [In()] [Out()] ref short BuzzMode, [In()] [Out()] ref short BuzzTime, [In()] [Out()] ref short LedMode, [In()] [Out()] ref short LedTime, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Metodo per scrivere una stringa nukkl rele display
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809557)]
        void DSPWrite3Msg([In()] [MarshalAs(UnmanagedType.BStr)] string MsgL1, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In()] [Out()] ref short LineMode, [In()] [Out()] ref short BuzzMode, [In()] [Out()] ref short BuzzTime, [In()] [Out()] ref short LedMode, [In()] [Out()] ref short LedTime, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Metodo per scrivere una stringa nukkl rele display
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809558)]
        void DSPWrite4Msg([In()] [MarshalAs(UnmanagedType.BStr)] string MsgL1, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL2, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL3, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string MsgL4, [In()] [Out()] ref short LineMode, [In()] [Out()] ref short BuzzMode, [In()] [Out()] ref short BuzzTime, [In()] [Out()] ref short LedMode, [In()] [Out()] ref short LedTime, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Metodo che permette di effettuare una lettura del visualizzatore LCD
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809559)]
        void ReadDisplay([In()] short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Metodo che permette di effettuare un reset del pulsante sulla scheda di anonimizzazione
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809567)]
        void ResetButtonDSP([In()] short Button, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// permette di leggere i settaggi utilizzati su un porta di comunicazione seriale
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809584)]
        string SysCnfAux([In()] [MarshalAs(UnmanagedType.BStr)] string Command, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// permette di leggere i settaggi utilizzati su un porta di comunicazione seriale
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809585)]
        string SysCnfPlc([In()] [MarshalAs(UnmanagedType.BStr)] string Command, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// metodo per far partire un programma da una sessione virtuale
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809586)]
        void ProcessName([In()] [MarshalAs(UnmanagedType.BStr)] string Name);
        
        /// <summary>
        /// funzione che probabilmente non funziona al giorno d'oggi, permette di settare tutte le uscite simultaneamente
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809594)]
        void SetAllOutput([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string WordOut, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// comando che permette di settare una variazione nel campo SubCode della struttura di informazioni del programma Server
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809595)]
        void SubCode([In()] int Code, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// permette di leggere il log su una cassaforte
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809596)]
        void ReadLogCassaforte([In()] short Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// permette di effettuare la scrittura di una card su card server o server-card
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809618)]
        string WriteCard([In()] int CodeImp, [In()] [Out()] ref int CardNum, [In()] [Out()] ref short level, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string FlagControl, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string DateScad, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string HourScad, [In()] [Out()] ref short Timeframes, [In()] [Out()] [Optional()] ref int Data1, [In()] [Out()] [Optional()] ref int Data2);
        
        /// <summary>
        /// permette di effettuare la scrittura di un valid code su card server o server-card
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809627)]
        void WriteValidCode([In()] int CodeA, [In()] [Out()] ref short LivA, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In()] [Out()] [Optional()] ref int CodeB, [In()] [Out()] [Optional()] ref short LivB);
        
        /// <summary>
        /// metodo per una scrittura agevolata di una variabile attraverso la sua etichetta variabile
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809638)]
        string MDT([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string value1, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string value2, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string value3, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value4, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value5, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value6, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value7, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value8);
        
        /// <summary>
        /// permette il settaggio di valori sui canali di uscita programmabili in quanto presenti solgamente su una uscita particolare (uscita di potenza)
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809647)]
        void SetOutPrx([In()] int Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// metodo per effettuare una scrittura agevolata di una variabile di tipo booleano attraverso la sua etichetta variabile
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809662)]
        bool WY([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// permette di convertire un carattere ascii in byte
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809671)]
        byte ByteDecode([In()] [MarshalAs(UnmanagedType.BStr)] string CodeByte);
        
        /// <summary>
        /// Comanda l'attivazione di una varibile che pilota delle scene luminose
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809680)]
        void CommandScene([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Legge il valore dei registri di IO di un dimmer DMX
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809681)]
        void ReadDimmer([In()] short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Scrive il valore dei registri di IO di un dimmer DMX
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809682)]
        void WriteDimmer([In()] short Register, [In()] [Out()] ref short Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// permette di effettuare la prima istanziazione del programma XCOMM66 come programma server
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809691)]
        void StartServer();
        
        /// <summary>
        /// permette di effettuare la prima istanziazione del programma XCOMM66 come programma workstation
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809692)]
        void StartWorkstation();
        
        /// <summary>
        /// Permette di ricercare una applicazione all'interno della sessione Windows in uso
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809693)]
        int SerchApp([In()] [MarshalAs(UnmanagedType.BStr)] string myName, [In()] [Out()] ref bool ISActive);
        
        /// <summary>
        /// 
        ///                         Permette di lockare il mouse al centro dello schermo nel form indicato nel parametro
        ///                         Il parametro prevede l'assegnazione del form in questo modo:
        ///                         Set Form1.Forms(i).Windowhandle; 
        ///                 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809719)]
        void LockMouse([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object lForm);
        
        /// <summary>
        /// Permette di unlockare il mouse libero all'uso
        ///                 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809720)]
        void UnlockMouse();
        
        /// <summary>
        /// Permette di rilasciare un flag al processo esterno se il server sta elaborando le variabili di sistema
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809737)]
        bool Ext_Process_Flag([In()] short Flag, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Permette di scrivere su di una scheda di IO Su scheda IOButtons profile CT_CT_CxxL
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809746)]
        void WriteEnabledCnfDSP([In()] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Permette di scrivere la CnfPr del server
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809747)]
        void WriteDSPSetting([In()] [MarshalAs(UnmanagedType.BStr)] string Code, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Gestisci il player multimediale
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809756)]
        void MultimediaPlayer([In()] [MarshalAs(UnmanagedType.BStr)] string Cmd, [In()] [Out()] ref short Id, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// 
        ///                     Restituisce un valore assegnato dai campi UserValue1.. 8
        ///                  
        ///                         Chiamata a funzione IntSyswin() con i parametri dei un IntSyswin()
        ///                         Parametri:
        ///                                 (1)  > Opzione (Chiave primaria per vedere dove i valori si vedono)
        ///                                 (2)  > Opzione (nameVar1 80 caratteri per visualizzare UserValue1 campo)
        ///                                 (3)  > Opzione (nameVar2 80 caratteri per visualizzare UserValue2 campo)
        ///                                 (4)  > Opzione (nameVar3 80 caratteri per visualizzare UserValue3 campo)
        ///                                 (5)  > Valore Restuiscono in upload del inserimento su campo Value max 80 caratteri
        ///                                                         se il valore su questo campo 
        ///                                                         Set Tastiera.IntSyswin(pressKey,"Int64","","","-1")
        ///                                                         assegna il valore a Variabile Int64 (assegnata a mano)
        ///                                                         
        ///                                 
        ///                         Chiamata a funzione EvSyswin() con i parametri 
        ///                         Parametri:
        ///                                 (1)  > Opzione (Chiave primaria per vedere dove i valori si vedono)
        ///                                 (2)  > Opzione (nameVar1 80 caratteri per visualizzare UserValue1 campo)
        ///                                 (3)  > Opzione (nameVar2 80 caratteri per visualizzare UserValue2 campo)
        ///                                 (4)  > Opzione (newPwd  80 caratteri per gestire la password su quel form)
        ///                                 (5)  > Opzione (confPwd 80 caratteri per gestire la password di conferma su quel form)
        ///                                     #0 Nessuna password impostata
        ///                                     #1 su newPwd   password verde
        ///                                     #2 su confPwd  password gialla
        ///                                     #3 su newPwd password rossa  e confPwd gialla
        ///                                     #4 su newPwd password rossa  e confPwd verde 
        ///                                     #5 su newPwd password rossa  e confPwd rosso
        ///                         In caso di OK ritorna  1 
        ///                         In caso di Errore ritorna  0                                    
        ///                 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809758)]
        string IntSyswin([In()] short key, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string name1, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string name2, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Permette di leggere il valore su un contatore1 all'indirizzo virtuale indicato
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809768)]
        string CounterIn1([In()] short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Permette di leggere il valore su un contatore2 all'indirizzo virtuale indicato
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809769)]
        string CounterIn2([In()] short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Permette di leggere il valore su un contatore3 all'indirizzo virtuale indicato
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809770)]
        string CounterIn3([In()] short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Only Ind is in-only. Srv is in and out, so the server may overwrite it, and callers must
        /// pass a variable they are willing to have changed. The method returns nothing, so
        /// anything it reports comes back through Srv or not at all.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809771)]
        void ReadCounter([In()] short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Leggo la versione del programma Server
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809772)]
        string ObjVersion();
        
        /// <summary>
        /// Leggo il numero di registri del array del Supply Memory
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809787)]
        int DTHP([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] ref short NumReg, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// Operazione prevista dal pilota dell'operatore telefonico
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809788)]
        Flag HP_ReadIO([In()] short Address, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Value is an optional ref BSTR whose default is "*". With COM interop C# lets a caller
        /// leave out an optional ref argument: the compiler passes a temporary holding "*", and
        /// anything the server writes back into it is lost. A caller who needs the returned value
        /// must pass its own variable. Root, key, Section and nameValue are all in and out, so
        /// after the call they may hold what the server wrote, not what was sent.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809798)]
        string XML([In()] [MarshalAs(UnmanagedType.BStr)] string Registry, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Root, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string key, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Section, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string nameValue, [In()] [Out()] [Optional()] [DefaultParameterValue("*")] [MarshalAs(UnmanagedType.BStr)] ref string Value);
        
        /// <summary>
        /// Ritorna la percentuale di buffer occupato
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809817)]
        float BufferCount([In()] int Buffer, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Call a Windows filter message
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809819)]
        void CallFilter([In()] int Pause = 10);
        
        /// <summary>
        /// Permette di leggere la modalità su un gateway Daikin
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809830)]
        void ReadDaikinMode([In()] short Index, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Permette di leggere la configurazione di rete di una CPU
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809841)]
        void HP_ReadConfiguration([In()] int Command, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Permette di settare la configurazione di rete di una CPU
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809842)]
        void HP_WriteConfiguration([In()] int Command, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Permette di leggere la cronologia di una CPU
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809843)]
        void HP_ReadChrono([In()] short DayWeek, [In()] [Out()] ref short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Permette di scrivere la cronologia di una CPU
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809844)]
        void HP_WriteChrono([In()] short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref short Group, [In()] [Out()] ref short Hour1, [In()] [Out()] ref short Hour2, [In()] [Out()] ref short Hour3, [In()] [Out()] ref short Hour4, [In()] [Out()] ref short Hour5, [In()] [Out()] ref short Hour6, [In()] [Out()] ref short Hour7, [In()] [Out()] ref short Hour8, [In()] [Out()] ref short DayWeek, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Metodo che permette di effettuare un reset di tutti gli ingressi digitali di una scheda di I/O presente su una CPU a partire della struttura IORISORSE
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809845)]
        void ResetOneInputIO([In()] short Num_Inp, [In()] [Out()] ref short MasterIO, [In()] [Out()] ref short SlaveIO, [In()] [Out()] ref bool IS_Slave, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Comando  che permette di settare il valore del canale dmx con i parametri inseriti. Il valore minimo settabile è di 0 e massimo di 255.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809856)]
        void DMX_SetValue([In()] byte Mode, [In()] [Out()] ref short Channel, [In()] [Out()] ref short Value, [In()] [Out()] ref short Delay1, [In()] [Out()] ref short Delay2, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] ref bool Attended, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// 
        ///                         Comando che permette di leggere il livello istantaneo del canale è di 0 e massimo di 255.
        ///                 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809857)]
        void DMX_ReadValue([In()] byte Mode, [In()] [Out()] ref short Channel, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// 
        ///                         Comando che permette di leggere il livello di default del canale è di 0 e massimo di 255.
        ///                 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809858)]
        void DMX_ReadDefaultValue([In()] byte Mode, [In()] [Out()] ref short Channel, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// 
        ///                         Comando che permette di scrivere il livello di default del canale è di 0 e massimo di 255.
        ///                 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809859)]
        void DMX_WriteDefaultValue([In()] byte Mode, [In()] [Out()] ref short Channel, [In()] [Out()] ref byte Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// 
        ///                         Comando  che permette di effettuare un reset della scheda I/O DMX
        ///                 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809860)]
        void DMX_Reset([In()] short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// scrittura di una variabile valore
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809871)]
        void WriteValue([In()] int XC_Code, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Data, [In()] [Out()] ref int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// lettura di una variabile valore
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809872)]
        void ReadValue([In()] int XC_Code, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Data, [In()] [Out()] ref int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// 
        ///                         Comando  che permette di convertire word in flag di stato
        ///                 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809873)]
        Flag WordDecode([In()] int WordValue);
        
        /// <summary>
        /// 
        ///                         Comando che permette di inviare al server una richiesata di verifica di un numero di telefono
        ///                 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809884)]
        void Enabled_Phone([In()] [MarshalAs(UnmanagedType.BStr)] string NPhone, [In()] [Out()] ref short Activity, [In()] [Out()] ref int VAddress, [In()] [Out()] ref short Svr, [In()] [Out()] [Optional()] [DefaultParameterValue(((short)(5)))] ref short Master, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Permette di effettuare una cancellazione del log del modulo GSM relativo ad uno specifico numero
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809885)]
        void DeleteGsmLog([In()] int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In()] [Out()] [Optional()] ref bool MasterHP);
        
        /// <summary>
        /// Permette di leggere un record del log del modulo GSM
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809886)]
        void ReadGsmLog([In()] int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr, [In()] [Out()] [Optional()] ref bool MasterHP, [In()] [Out()] [Optional()] [DefaultParameterValue(((int)(65535)))] ref int NumLog);
        
        /// <summary>
        /// 
        ///                         Comando che permette di inviare al server una richiesata di verifica di un numero di telefono
        ///                 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809887)]
        void CheckPhone([In()] [MarshalAs(UnmanagedType.BStr)] string NPhone, [In()] [Out()] ref int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// 
        ///                         Comando che permette di inviare al server una richiesata di verifica di un numero di telefono
        ///                 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809888)]
        void ReadPhone([In()] int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// 
        ///                         Comando  che permette di effettuare una cancellazione dei telefoni su una scheda di Smart Card Register
        ///                 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809889)]
        void DeleteAllPhone([In()] int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue(((short)(0)))] ref short MasterHP);
        
        /// <summary>
        /// 
        ///                         Comando  che permette di visualizzare un log
        ///                 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809890)]
        void Log_Show([In()] [MarshalAs(UnmanagedType.BStr)] string NameFile, [In()] [Out()] [Optional()] ref byte MyMonth, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string MyYear, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string RootData);
        
        /// <summary>
        /// 
        ///                         Comando  che permette di inviare un messaggio all'operatore telefonico o direttamente a un numero di telefono. Il messaggio può avere dimensione superiore a 255 caretteri.
        ///                 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809898)]
        void Send_SMS_HP([In()] [MarshalAs(UnmanagedType.BStr)] string PhoneNumber, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// 
        ///                         Permette di passare da una variabile WORD a word 17 Bits per effettuare su variabili word A16 word 17 con bit di segno 
        ///                 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809909)]
        int WordToInteger([In()] int Valore);
        
        /// <summary>
        /// 
        ///                         Permette di passare da una variabile Word 17 Bits a WORD per effettuare su variabili word A16 word 17 con bit di segno in scrittura
        ///                 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809910)]
        int IntegertoWord([In()] int Value);
        
        /// <summary>
        /// 
        ///                         Comando che permette di inviare al server una richiesata di verifica di un numero di telefono
        ///                 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809921)]
        void Enabled_PhonePass([In()] [MarshalAs(UnmanagedType.BStr)] string NPhone, [In()] [Out()] ref short Activity, [In()] [Out()] ref short TimeFrame, [In()] [Out()] ref int VAddress, [In()] [Out()] ref short Svr, [In()] [Out()] [Optional()] [DefaultParameterValue(((short)(5)))] ref short Master, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// 
        ///                         Comando  che permette di leggere una banda
        ///                 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809932)]
        void Read_Band([In()] short NBand, [In()] [Out()] ref int Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// 
        ///                         Comando  che permette di scrivere una banda
        ///                 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809933)]
        void Set_Band([In()] short NBand, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In()] [Out()] ref short Address, [In()] [Out()] ref short Svr, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// 
        ///                         Comando  che permette di comandare un lampada DALI
        ///                 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809944)]
        void DALI_OnOff_Ballast([In()] short Master, [In()] [Out()] ref short Line, [In()] [Out()] ref short Ballast, [In()] [Out()] ref short Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// 
        ///                         Comando  che permette di comandare un lampada DALI in gruppo
        ///                 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809945)]
        void DALI_OnOff_Group([In()] short Master, [In()] [Out()] ref short Line, [In()] [Out()] ref short Group, [In()] [Out()] ref short Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Comando  che permette di comandare un lampada DALI
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809946)]
        void DALI_Dimmer_Ballast([In()] short Master, [In()] [Out()] ref short Line, [In()] [Out()] ref short Ballast, [In()] [Out()] ref byte level, [In()] [Out()] ref byte Fade, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// 
        ///                         Comando  che permette di comandare un lampada DALI in gruppo
        ///                 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809947)]
        void DALI_Dimmer_Group([In()] short Master, [In()] [Out()] ref short Line, [In()] [Out()] ref short Group, [In()] [Out()] ref byte level, [In()] [Out()] ref byte Fade, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// 
        ///                         Comando  che permette di comandare una scena DALI
        ///                 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809948)]
        void DALI_Go_To_Scene([In()] short Master, [In()] [Out()] ref System.Array SceneL1, [In()] [Out()] ref System.Array SceneL2, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Operazione prevista dal pilota del gateway DALI
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809949)]
        void HP_ReadStatusDALI([In()] short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Every argument is passed by reference in both directions, so Master, Node, PacWrite, Cmd
        /// and subCmd may all come back changed by the server. Callers that reuse these variables
        /// for a later packet must set them again rather than assume they still hold the values
        /// first sent. The result is a BSTR that the marshaller turns into a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610809968)]
        string FillPacket([In()] [Out()] ref short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref bool PacWrite, [In()] [Out()] ref int Cmd, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string subCmd);
        
        /// <summary>
        /// Su gateway condizionatori Daikin scrive una variabile di tipo digitale
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809979)]
        void Set_Digital_AV([In()] short Master, [In()] [Out()] ref short Zone, [In()] [Out()] ref int Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Su gateway condizionatori Daikin leggo una variabile di tipo digitale
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809980)]
        void Read_Digital_AV([In()] short Master, [In()] [Out()] ref short Zone, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Su gateway condizionatori Daikin scrive una variabile di tipo analogico
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809981)]
        void Set_Analog_AV([In()] short Master, [In()] [Out()] ref short Zone, [In()] [Out()] ref short Command, [In()] [Out()] ref int Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Su gateway condizionatori Daikin leggo una variabile di tipo analogico
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809982)]
        void Read_Analog_AV([In()] short Master, [In()] [Out()] ref short Zone, [In()] [Out()] ref short Command, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Scrive un valore in una scenario condizionatore Daikin
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809983)]
        void Set_Scenery_AV([In()] short Master, [In()] [Out()] ref short Scenery, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Scrive una sequenza di comandi
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809984)]
        void IR_Command_AV([In()] short Master, [In()] [Out()] ref System.Array IR_Command, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Permette di effettuare il reset della CPU
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610809995)]
        void Reset_AV([In()] short Master, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Permette di convertire un indirizzo virtuale in un numero Master e un numero Node di una scheda in rete
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610810011)]
        int VirtualCpu_Address([In()] short CPU_Address, [In()] [Out()] ref short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// Verifica che una workstation abbia preso possesso della gestione di un programma Peripheral Server in modalita' StanBy
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610810014)]
        bool StandbySvr([In()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] string Value, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// 
        ///                         Comando  che permette di effettuare lo stato del gateway
        ///                 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610810025)]
        void Status([In()] short Ind, [In()] [Out()] ref short Srv);
        
        /// <summary>
        /// 
        ///                         Comando  scrittura di un bit sul server
        ///                 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610810041)]
        int WriteBit([In()] int Register, [In()] [Out()] ref byte Bit, [In()] [Out()] ref bool Value, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Code);
        
        /// <summary>
        /// 
        ///         Invia un comando tramite il Packet Manager
        ///       
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610810055)]
        void SendFillPacked([In()] short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] ref short Cmd, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string subCmd, [In()] [Out()] ref bool SendWrite, [In()] [Out()] [Optional()] [DefaultParameterValue("pippo")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Permette di inviare al server una richiesta di verifica di un numero di telefono
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610810066)]
        void SendEnabled([In()] short Master, [In()] [Out()] ref short Node, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// permette di inviare un messaggio di posta elettronica configurabile da servizio attravero la leggo il monitoring di una scheda I/O all'indirizzo virtuale indicato porta di rete del server
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610810084)]
        void Service_Email([In()] [MarshalAs(UnmanagedType.BStr)] string Address, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Subject, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Msg, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Attachment, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Permette di leggere una banda telefonica di accesso Advance
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610810095)]
        void Read_BandPhonePass([In()] short Master, [In()] [Out()] ref short NBand, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
        
        /// <summary>
        /// Permette di scrivere una banda telefonica di accesso Advance
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1610810096)]
        void Set_BandPhonePass([In()] short Master, [In()] [Out()] ref short NBand, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StartHour, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StartMinute, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StopHour, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string StopMinute, [In()] [Out()] ref short Ind, [In()] [Out()] ref short Srv, [In()] [Out()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Pwr);
    }
}
