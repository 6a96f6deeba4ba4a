#pragma warning disable CS0108, CS1591

namespace Drive_Xcomm
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The events XCommClass serves through __XComm_Event, and the DisabledServer property of
    /// _XComm. Six events share a name with a method of _XComm (ReadCard, ReadDimmer, ReadLogCard,
    /// ReadLogCassaforte, ReadPhone, ResetButtonDSP); those methods implement _XComm explicitly.
    /// </summary>
    public partial class XCommClass
    {
        /// <summary>
        /// Both accessors carry the same DispId as DisabledServer in _XComm, because a late-bound
        /// caller reaches either one by that id plus a get or put invoke kind. Changing the number
        /// here without changing it there would make the two declarations disagree.
        /// MethodCodeType.Runtime with InternalCall means the runtime, not a managed body,
        /// implements the getter and setter, and the setter's value is marshalled in only.
        /// </summary>
        [DispId(1745027072)]
        public virtual extern bool DisabledServer { [DispId(1745027072)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(1745027072)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }

        /// <summary>
        /// Each event below is virtual and extern, so a derived class may override its add and
        /// remove accessors while the base ones stay runtime-provided. A handler must match the
        /// __XComm_…EventHandler delegate type named on its own line, not merely the event name.
        /// </summary>
        public virtual extern event __XComm_AdditionalDataEventHandler AdditionalData;
        public virtual extern event __XComm_AudioZoneLevelCmdEventHandler AudioZoneLevelCmd;
        public virtual extern event __XComm_AutocutEventHandler Autocut;
        public virtual extern event __XComm_CalledByRommEventHandler CalledByRomm;
        public virtual extern event __XComm_CardCodeIErrorEventHandler CardCodeIError;
        public virtual extern event __XComm_CardDeletedEventHandler CardDeleted;
        public virtual extern event __XComm_CardDelayedEventHandler CardDelayed;
        public virtual extern event __XComm_CardInsertedEventHandler CardInserted;
        public virtual extern event __XComm_CardPasswordErrorEventHandler CardPasswordError;
        public virtual extern event __XComm_CardReadErrorEventHandler CardReadError;
        public virtual extern event __XComm_CardStoredEventHandler CardStored;
        public virtual extern event __XComm_DeletedAllTransitionsEventHandler DeletedAllTransitions;
        public virtual extern event __XComm_DimmerBallastDALIEventHandler DimmerBallastDALI;
        public virtual extern event __XComm_DimmerGroupDALIEventHandler DimmerGroupDALI;
        public virtual extern event __XComm_DisplayReadEventHandler DisplayRead;
        public virtual extern event __XComm_DSPSwitchONEventHandler DSPSwitchON;
        public virtual extern event __XComm_DSPSwitchStatusEventHandler DSPSwitchStatus;
        public virtual extern event __XComm_ElectronTerminateEventHandler ElectronTerminate;
        public virtual extern event __XComm_FireEventEventHandler FireEvent;
        public virtual extern event __XComm_HPAccessStatusEventHandler HPAccessStatus;
        public virtual extern event __XComm_HPDspStatusEventHandler HPDspStatus;
        /// <summary>
        /// HPReadLogCard is a separate event from ReadLogCard, with its own delegate type, so a
        /// handler attached to one is not called for the other.
        /// </summary>
        public virtual extern event __XComm_HPReadLogCardEventHandler HPReadLogCard;
        public virtual extern event __XComm_HPStatusEventHandler HPStatus;
        public virtual extern event __XComm_HPStatusAuxTermoRegEventHandler HPStatusAuxTermoReg;
        public virtual extern event __XComm_HPStatusFullEventHandler HPStatusFull;
        public virtual extern event __XComm_InCardAEventHandler InCardA;
        public virtual extern event __XComm_InCardBEventHandler InCardB;
        public virtual extern event __XComm_IntrusionEventHandler Intrusion;
        public virtual extern event __XComm_IRcodeEventHandler IRcode;
        public virtual extern event __XComm_MailMessageEventHandler MailMessage;
        public virtual extern event __XComm_MemoryDeletedEventHandler MemoryDeleted;
        public virtual extern event __XComm_MemoryStoredEventHandler MemoryStored;
        public virtual extern event __XComm_OutCardAEventHandler OutCardA;
        public virtual extern event __XComm_OutCardBEventHandler OutCardB;
        public virtual extern event __XComm_PhoneDeletedEventHandler PhoneDeleted;
        public virtual extern event __XComm_PhoneStoredEventHandler PhoneStored;
        public virtual extern event __XComm_PlayerMsgEventHandler PlayerMsg;
        public virtual extern event __XComm_ReadAIRQualityEventHandler ReadAIRQuality;
        public virtual extern event __XComm_ReadBandEventHandler ReadBand;
        public virtual extern event __XComm_ReadBandPhonePassEventHandler ReadBandPhonePass;
        public virtual extern event __XComm_ReadBarCodeEventHandler ReadBarCode;
        /// <summary>
        /// The ReadCard method is an explicit _XComm implementation, so the name ReadCard on an
        /// XCommClass reference binds to this event. For example, xc.ReadCard += handler
        /// subscribes, while issuing the read needs ((_XComm)xc).ReadCard(...). The same split
        /// applies to the five other shared names in the class summary.
        /// </summary>
        public virtual extern event __XComm_ReadCardEventHandler ReadCard;
        public virtual extern event __XComm_ReadCardRecorderEventHandler ReadCardRecorder;
        /// <summary>
        /// ReadCardA, ReadCardB, ReadCardTV and ReadCardRecorder are each distinct from ReadCard,
        /// with their own delegate types, so a ReadCard handler receives none of them.
        /// </summary>
        public virtual extern event __XComm_ReadCardAEventHandler ReadCardA;
        public virtual extern event __XComm_ReadCardBEventHandler ReadCardB;
        public virtual extern event __XComm_ReadCardTVEventHandler ReadCardTV;
        public virtual extern event __XComm_ReadDimmerEventHandler ReadDimmer;
        public virtual extern event __XComm_ReadLogCardEventHandler ReadLogCard;
        public virtual extern event __XComm_ReadLogCassaforteEventHandler ReadLogCassaforte;
        public virtual extern event __XComm_ReadLogGsmEventHandler ReadLogGsm;
        public virtual extern event __XComm_ReadLogPhonePassEventHandler ReadLogPhonePass;
        public virtual extern event __XComm_ReadNumTransitionsEventHandler ReadNumTransitions;
        public virtual extern event __XComm_ReadPhoneEventHandler ReadPhone;
        public virtual extern event __XComm_ReadPasswordEventHandler ReadPassword;
        public virtual extern event __XComm_ReadSMSEventHandler ReadSMS;
        public virtual extern event __XComm_ReadSocketEventHandler ReadSocket;
        public virtual extern event __XComm_RemoteCardDelayedEventHandler RemoteCardDelayed;
        public virtual extern event __XComm_RemovedCardTVEventHandler RemovedCardTV;
        public virtual extern event __XComm_ResetButtonDSPEventHandler ResetButtonDSP;
        public virtual extern event __XComm_RingEventHandler Ring;
        public virtual extern event __XComm_SMSCommandLevel2EventHandler SMSCommandLevel2;
        public virtual extern event __XComm_SMSCommandLevel3EventHandler SMSCommandLevel3;
        public virtual extern event __XComm_SOSalarmEventHandler SOSalarm;
        public virtual extern event __XComm_StatusAudioZoneEventHandler StatusAudioZone;
        public virtual extern event __XComm_StatusAuxEventHandler StatusAux;
        public virtual extern event __XComm_StatusDALIEventHandler StatusDALI;
        public virtual extern event __XComm_StatusGSMEventHandler StatusGSM;
        public virtual extern event __XComm_StatusOnOffDALIEventHandler StatusOnOffDALI;
        public virtual extern event __XComm_SubWatchdogHotelEventHandler SubWatchdogHotel;
        public virtual extern event __XComm_VideoMotionAlarmEventHandler VideoMotionAlarm;
        public virtual extern event __XComm_WatchdogEventHandler Watchdog;
        public virtual extern event __XComm_XCSmsStatusEventHandler XCSmsStatus;
        public virtual extern event __XComm_XCommFaultEventHandler XCommFault;
        public virtual extern event __XComm_XCommRXEventHandler XCommRX;
        public virtual extern event __XComm_ZoneEventEventHandler ZoneEvent;
        /// <summary>
        /// ZoneEvent and ZoneEventSTR are separate events with separate delegate types, so a
        /// consumer that wants both must subscribe to each.
        /// </summary>
        public virtual extern event __XComm_ZoneEventSTREventHandler ZoneEventSTR;
    }
}
