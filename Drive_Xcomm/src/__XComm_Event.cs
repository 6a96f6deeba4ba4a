/*
 * Declares the managed view of the control's COM events and the interface that C# code uses to
 * create and hold the control. __XComm_Event lists the events, and each event has its own delegate
 * type. Its ComEventInterface attribute links it to the source interface __XComm and to
 * __XComm_EventProvider, which implements these events explicitly and turns each add or remove
 * into a call on the provider. XComm combines the default interface _XComm with these events, so
 * one reference can both call the control's methods and take event handlers.
 */
namespace Drive_Xcomm
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// The managed event side of the outgoing interface __XComm: one event per __XComm method,
    /// with the handler of the same name. Subscribing on the control goes through
    /// __XComm_EventProvider, which advises one __XComm_SinkHelper per handler at the control's
    /// connection point.
    /// </summary>
    [ComEventInterface(typeof(__XComm), typeof(__XComm_EventProvider))]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ComVisible(false)]
    public interface __XComm_Event
    {
        /// <summary>
        /// Each event's delegate is named __XComm_ plus the event name plus EventHandler. A handler
        /// attached with += on an XComm reference reaches the provider's add_ method of the same
        /// name, and -= reaches its remove_ method.
        /// </summary>
        event __XComm_AdditionalDataEventHandler AdditionalData;
        event __XComm_AudioZoneLevelCmdEventHandler AudioZoneLevelCmd;
        event __XComm_AutocutEventHandler Autocut;
        event __XComm_CalledByRommEventHandler CalledByRomm;
        event __XComm_CardCodeIErrorEventHandler CardCodeIError;
        event __XComm_CardDeletedEventHandler CardDeleted;
        event __XComm_CardDelayedEventHandler CardDelayed;
        event __XComm_CardInsertedEventHandler CardInserted;
        event __XComm_CardPasswordErrorEventHandler CardPasswordError;
        event __XComm_CardReadErrorEventHandler CardReadError;
        event __XComm_CardStoredEventHandler CardStored;
        event __XComm_DeletedAllTransitionsEventHandler DeletedAllTransitions;
        event __XComm_DimmerBallastDALIEventHandler DimmerBallastDALI;
        event __XComm_DimmerGroupDALIEventHandler DimmerGroupDALI;
        event __XComm_DisplayReadEventHandler DisplayRead;
        event __XComm_DSPSwitchONEventHandler DSPSwitchON;
        event __XComm_DSPSwitchStatusEventHandler DSPSwitchStatus;
        /// <summary>
        /// ElectronTerminate's handler takes a single input string, NameDrive, and has no ref
        /// parameters, so a handler has nothing to assign back.
        /// </summary>
        event __XComm_ElectronTerminateEventHandler ElectronTerminate;
        /// <summary>
        /// This event's name already ends in Event, which is why its delegate reads
        /// FireEventEventHandler; ZoneEvent below follows the same pattern.
        /// </summary>
        event __XComm_FireEventEventHandler FireEvent;
        event __XComm_HPAccessStatusEventHandler HPAccessStatus;
        event __XComm_HPDspStatusEventHandler HPDspStatus;
        event __XComm_HPReadLogCardEventHandler HPReadLogCard;
        event __XComm_HPStatusEventHandler HPStatus;
        event __XComm_HPStatusAuxTermoRegEventHandler HPStatusAuxTermoReg;
        event __XComm_HPStatusFullEventHandler HPStatusFull;
        event __XComm_InCardAEventHandler InCardA;
        event __XComm_InCardBEventHandler InCardB;
        event __XComm_IntrusionEventHandler Intrusion;
        event __XComm_IRcodeEventHandler IRcode;
        event __XComm_MailMessageEventHandler MailMessage;
        event __XComm_MemoryDeletedEventHandler MemoryDeleted;
        event __XComm_MemoryStoredEventHandler MemoryStored;
        event __XComm_OutCardAEventHandler OutCardA;
        event __XComm_OutCardBEventHandler OutCardB;
        event __XComm_PhoneDeletedEventHandler PhoneDeleted;
        event __XComm_PhoneStoredEventHandler PhoneStored;
        event __XComm_PlayerMsgEventHandler PlayerMsg;
        event __XComm_ReadAIRQualityEventHandler ReadAIRQuality;
        event __XComm_ReadBandEventHandler ReadBand;
        event __XComm_ReadBandPhonePassEventHandler ReadBandPhonePass;
        event __XComm_ReadBarCodeEventHandler ReadBarCode;
        event __XComm_ReadCardEventHandler ReadCard;
        event __XComm_ReadCardRecorderEventHandler ReadCardRecorder;
        event __XComm_ReadCardAEventHandler ReadCardA;
        event __XComm_ReadCardBEventHandler ReadCardB;
        event __XComm_ReadCardTVEventHandler ReadCardTV;
        event __XComm_ReadDimmerEventHandler ReadDimmer;
        event __XComm_ReadLogCardEventHandler ReadLogCard;
        event __XComm_ReadLogCassaforteEventHandler ReadLogCassaforte;
        event __XComm_ReadLogGsmEventHandler ReadLogGsm;
        event __XComm_ReadLogPhonePassEventHandler ReadLogPhonePass;
        event __XComm_ReadNumTransitionsEventHandler ReadNumTransitions;
        event __XComm_ReadPhoneEventHandler ReadPhone;
        event __XComm_ReadPasswordEventHandler ReadPassword;
        /// <summary>
        /// ReadSMS, SMSCommandLevel2 and SMSCommandLevel3 share one parameter shape, an input
        /// PhoneNumber string and a ref Msg string. Each still has its own delegate type, so a
        /// handler of one type cannot be attached to another event without wrapping it in a new
        /// delegate.
        /// </summary>
        event __XComm_ReadSMSEventHandler ReadSMS;
        event __XComm_ReadSocketEventHandler ReadSocket;
        event __XComm_RemoteCardDelayedEventHandler RemoteCardDelayed;
        event __XComm_RemovedCardTVEventHandler RemovedCardTV;
        event __XComm_ResetButtonDSPEventHandler ResetButtonDSP;
        event __XComm_RingEventHandler Ring;
        event __XComm_SMSCommandLevel2EventHandler SMSCommandLevel2;
        event __XComm_SMSCommandLevel3EventHandler SMSCommandLevel3;
        event __XComm_SOSalarmEventHandler SOSalarm;
        event __XComm_StatusAudioZoneEventHandler StatusAudioZone;
        event __XComm_StatusAuxEventHandler StatusAux;
        event __XComm_StatusDALIEventHandler StatusDALI;
        event __XComm_StatusGSMEventHandler StatusGSM;
        event __XComm_StatusOnOffDALIEventHandler StatusOnOffDALI;
        event __XComm_SubWatchdogHotelEventHandler SubWatchdogHotel;
        event __XComm_VideoMotionAlarmEventHandler VideoMotionAlarm;
        event __XComm_WatchdogEventHandler Watchdog;
        event __XComm_XCSmsStatusEventHandler XCSmsStatus;
        /// <summary>
        /// XCommFault's handler, like ReadPassword's, receives one input string and nothing by
        /// reference.
        /// </summary>
        event __XComm_XCommFaultEventHandler XCommFault;
        event __XComm_XCommRXEventHandler XCommRX;
        event __XComm_ZoneEventEventHandler ZoneEvent;
        /// <summary>
        /// ZoneEventSTR is a separate event from ZoneEvent with its own delegate, so subscribing to
        /// one does not subscribe to the other.
        /// </summary>
        event __XComm_ZoneEventSTREventHandler ZoneEventSTR;
    }

    /// <summary>
    /// The coclass interface of the control: its default interface _XComm and its events.
    /// </summary>
    [ComImport]
    [Guid("8BE7E2DF-DC7F-4E98-BA24-097A57BDEDA2")]
    [CoClass(typeof(XCommClass))]
    public interface XComm : _XComm, __XComm_Event
    {
    }
}
