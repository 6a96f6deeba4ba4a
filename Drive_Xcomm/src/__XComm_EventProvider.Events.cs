/*
 * Implements the explicit event members of __XComm_Event in __XComm_EventProvider, and the
 * finalizer that detaches whatever is still connected. Each event accessor does no work of its
 * own: add hands the delegate to the add_ method named for the event, and remove hands it to the
 * matching remove_ method. The finalizer works on the connection point m_ConnectionPoint and the
 * list m_aEventSinkHelpers, whose entries each hold a cookie. When the garbage collector finalizes
 * the provider, the finalizer takes the provider's lock, unadvises every listed sink helper by its
 * cookie, and then releases the connection point.
 */
using System;
using System.Runtime.InteropServices;
namespace Drive_Xcomm
{
	internal sealed partial class __XComm_EventProvider
	{
		// The events of __XComm_Event, each served by the add_/remove_ method of the same name.
		event __XComm_AdditionalDataEventHandler __XComm_Event.AdditionalData { add { this.add_AdditionalData(value); } remove { this.remove_AdditionalData(value); } }
		/// <summary>
		/// These are explicit interface implementations, so the events can be reached only through
		/// an __XComm_Event reference such as XComm, never as public members of the provider class
		/// itself.
		/// </summary>
		event __XComm_AudioZoneLevelCmdEventHandler __XComm_Event.AudioZoneLevelCmd { add { this.add_AudioZoneLevelCmd(value); } remove { this.remove_AudioZoneLevelCmd(value); } }
		event __XComm_AutocutEventHandler __XComm_Event.Autocut { add { this.add_Autocut(value); } remove { this.remove_Autocut(value); } }
		event __XComm_CalledByRommEventHandler __XComm_Event.CalledByRomm { add { this.add_CalledByRomm(value); } remove { this.remove_CalledByRomm(value); } }
		event __XComm_CardCodeIErrorEventHandler __XComm_Event.CardCodeIError { add { this.add_CardCodeIError(value); } remove { this.remove_CardCodeIError(value); } }
		event __XComm_CardDeletedEventHandler __XComm_Event.CardDeleted { add { this.add_CardDeleted(value); } remove { this.remove_CardDeleted(value); } }
		event __XComm_CardDelayedEventHandler __XComm_Event.CardDelayed { add { this.add_CardDelayed(value); } remove { this.remove_CardDelayed(value); } }
		event __XComm_CardInsertedEventHandler __XComm_Event.CardInserted { add { this.add_CardInserted(value); } remove { this.remove_CardInserted(value); } }
		event __XComm_CardPasswordErrorEventHandler __XComm_Event.CardPasswordError { add { this.add_CardPasswordError(value); } remove { this.remove_CardPasswordError(value); } }
		event __XComm_CardReadErrorEventHandler __XComm_Event.CardReadError { add { this.add_CardReadError(value); } remove { this.remove_CardReadError(value); } }
		event __XComm_CardStoredEventHandler __XComm_Event.CardStored { add { this.add_CardStored(value); } remove { this.remove_CardStored(value); } }
		event __XComm_DeletedAllTransitionsEventHandler __XComm_Event.DeletedAllTransitions { add { this.add_DeletedAllTransitions(value); } remove { this.remove_DeletedAllTransitions(value); } }
		event __XComm_DimmerBallastDALIEventHandler __XComm_Event.DimmerBallastDALI { add { this.add_DimmerBallastDALI(value); } remove { this.remove_DimmerBallastDALI(value); } }
		event __XComm_DimmerGroupDALIEventHandler __XComm_Event.DimmerGroupDALI { add { this.add_DimmerGroupDALI(value); } remove { this.remove_DimmerGroupDALI(value); } }
		event __XComm_DisplayReadEventHandler __XComm_Event.DisplayRead { add { this.add_DisplayRead(value); } remove { this.remove_DisplayRead(value); } }
		event __XComm_DSPSwitchONEventHandler __XComm_Event.DSPSwitchON { add { this.add_DSPSwitchON(value); } remove { this.remove_DSPSwitchON(value); } }
		event __XComm_DSPSwitchStatusEventHandler __XComm_Event.DSPSwitchStatus { add { this.add_DSPSwitchStatus(value); } remove { this.remove_DSPSwitchStatus(value); } }
		/// <summary>
		/// Each accessor passes value straight through. Whatever add_ or remove_ does with a null
		/// or duplicate handler is what the caller gets; nothing is checked here.
		/// </summary>
		event __XComm_ElectronTerminateEventHandler __XComm_Event.ElectronTerminate { add { this.add_ElectronTerminate(value); } remove { this.remove_ElectronTerminate(value); } }
		event __XComm_FireEventEventHandler __XComm_Event.FireEvent { add { this.add_FireEvent(value); } remove { this.remove_FireEvent(value); } }
		event __XComm_HPAccessStatusEventHandler __XComm_Event.HPAccessStatus { add { this.add_HPAccessStatus(value); } remove { this.remove_HPAccessStatus(value); } }
		event __XComm_HPDspStatusEventHandler __XComm_Event.HPDspStatus { add { this.add_HPDspStatus(value); } remove { this.remove_HPDspStatus(value); } }
		event __XComm_HPReadLogCardEventHandler __XComm_Event.HPReadLogCard { add { this.add_HPReadLogCard(value); } remove { this.remove_HPReadLogCard(value); } }
		event __XComm_HPStatusEventHandler __XComm_Event.HPStatus { add { this.add_HPStatus(value); } remove { this.remove_HPStatus(value); } }
		event __XComm_HPStatusAuxTermoRegEventHandler __XComm_Event.HPStatusAuxTermoReg { add { this.add_HPStatusAuxTermoReg(value); } remove { this.remove_HPStatusAuxTermoReg(value); } }
		event __XComm_HPStatusFullEventHandler __XComm_Event.HPStatusFull { add { this.add_HPStatusFull(value); } remove { this.remove_HPStatusFull(value); } }
		event __XComm_InCardAEventHandler __XComm_Event.InCardA { add { this.add_InCardA(value); } remove { this.remove_InCardA(value); } }
		event __XComm_InCardBEventHandler __XComm_Event.InCardB { add { this.add_InCardB(value); } remove { this.remove_InCardB(value); } }
		event __XComm_IntrusionEventHandler __XComm_Event.Intrusion { add { this.add_Intrusion(value); } remove { this.remove_Intrusion(value); } }
		event __XComm_IRcodeEventHandler __XComm_Event.IRcode { add { this.add_IRcode(value); } remove { this.remove_IRcode(value); } }
		event __XComm_MailMessageEventHandler __XComm_Event.MailMessage { add { this.add_MailMessage(value); } remove { this.remove_MailMessage(value); } }
		event __XComm_MemoryDeletedEventHandler __XComm_Event.MemoryDeleted { add { this.add_MemoryDeleted(value); } remove { this.remove_MemoryDeleted(value); } }
		event __XComm_MemoryStoredEventHandler __XComm_Event.MemoryStored { add { this.add_MemoryStored(value); } remove { this.remove_MemoryStored(value); } }
		event __XComm_OutCardAEventHandler __XComm_Event.OutCardA { add { this.add_OutCardA(value); } remove { this.remove_OutCardA(value); } }
		event __XComm_OutCardBEventHandler __XComm_Event.OutCardB { add { this.add_OutCardB(value); } remove { this.remove_OutCardB(value); } }
		event __XComm_PhoneDeletedEventHandler __XComm_Event.PhoneDeleted { add { this.add_PhoneDeleted(value); } remove { this.remove_PhoneDeleted(value); } }
		event __XComm_PhoneStoredEventHandler __XComm_Event.PhoneStored { add { this.add_PhoneStored(value); } remove { this.remove_PhoneStored(value); } }
		event __XComm_PlayerMsgEventHandler __XComm_Event.PlayerMsg { add { this.add_PlayerMsg(value); } remove { this.remove_PlayerMsg(value); } }
		event __XComm_ReadAIRQualityEventHandler __XComm_Event.ReadAIRQuality { add { this.add_ReadAIRQuality(value); } remove { this.remove_ReadAIRQuality(value); } }
		/// <summary>
		/// Each accessor's delegate type must be the one __XComm_Event declares for that event
		/// name. Because these accessors implement that interface, a mismatch fails at compile
		/// time, not at run time.
		/// </summary>
		event __XComm_ReadBandEventHandler __XComm_Event.ReadBand { add { this.add_ReadBand(value); } remove { this.remove_ReadBand(value); } }
		event __XComm_ReadBandPhonePassEventHandler __XComm_Event.ReadBandPhonePass { add { this.add_ReadBandPhonePass(value); } remove { this.remove_ReadBandPhonePass(value); } }
		event __XComm_ReadBarCodeEventHandler __XComm_Event.ReadBarCode { add { this.add_ReadBarCode(value); } remove { this.remove_ReadBarCode(value); } }
		event __XComm_ReadCardEventHandler __XComm_Event.ReadCard { add { this.add_ReadCard(value); } remove { this.remove_ReadCard(value); } }
		event __XComm_ReadCardRecorderEventHandler __XComm_Event.ReadCardRecorder { add { this.add_ReadCardRecorder(value); } remove { this.remove_ReadCardRecorder(value); } }
		event __XComm_ReadCardAEventHandler __XComm_Event.ReadCardA { add { this.add_ReadCardA(value); } remove { this.remove_ReadCardA(value); } }
		event __XComm_ReadCardBEventHandler __XComm_Event.ReadCardB { add { this.add_ReadCardB(value); } remove { this.remove_ReadCardB(value); } }
		event __XComm_ReadCardTVEventHandler __XComm_Event.ReadCardTV { add { this.add_ReadCardTV(value); } remove { this.remove_ReadCardTV(value); } }
		event __XComm_ReadDimmerEventHandler __XComm_Event.ReadDimmer { add { this.add_ReadDimmer(value); } remove { this.remove_ReadDimmer(value); } }
		event __XComm_ReadLogCardEventHandler __XComm_Event.ReadLogCard { add { this.add_ReadLogCard(value); } remove { this.remove_ReadLogCard(value); } }
		event __XComm_ReadLogCassaforteEventHandler __XComm_Event.ReadLogCassaforte { add { this.add_ReadLogCassaforte(value); } remove { this.remove_ReadLogCassaforte(value); } }
		event __XComm_ReadLogGsmEventHandler __XComm_Event.ReadLogGsm { add { this.add_ReadLogGsm(value); } remove { this.remove_ReadLogGsm(value); } }
		event __XComm_ReadLogPhonePassEventHandler __XComm_Event.ReadLogPhonePass { add { this.add_ReadLogPhonePass(value); } remove { this.remove_ReadLogPhonePass(value); } }
		event __XComm_ReadNumTransitionsEventHandler __XComm_Event.ReadNumTransitions { add { this.add_ReadNumTransitions(value); } remove { this.remove_ReadNumTransitions(value); } }
		event __XComm_ReadPhoneEventHandler __XComm_Event.ReadPhone { add { this.add_ReadPhone(value); } remove { this.remove_ReadPhone(value); } }
		event __XComm_ReadPasswordEventHandler __XComm_Event.ReadPassword { add { this.add_ReadPassword(value); } remove { this.remove_ReadPassword(value); } }
		event __XComm_ReadSMSEventHandler __XComm_Event.ReadSMS { add { this.add_ReadSMS(value); } remove { this.remove_ReadSMS(value); } }
		event __XComm_ReadSocketEventHandler __XComm_Event.ReadSocket { add { this.add_ReadSocket(value); } remove { this.remove_ReadSocket(value); } }
		event __XComm_RemoteCardDelayedEventHandler __XComm_Event.RemoteCardDelayed { add { this.add_RemoteCardDelayed(value); } remove { this.remove_RemoteCardDelayed(value); } }
		event __XComm_RemovedCardTVEventHandler __XComm_Event.RemovedCardTV { add { this.add_RemovedCardTV(value); } remove { this.remove_RemovedCardTV(value); } }
		event __XComm_ResetButtonDSPEventHandler __XComm_Event.ResetButtonDSP { add { this.add_ResetButtonDSP(value); } remove { this.remove_ResetButtonDSP(value); } }
		event __XComm_RingEventHandler __XComm_Event.Ring { add { this.add_Ring(value); } remove { this.remove_Ring(value); } }
		event __XComm_SMSCommandLevel2EventHandler __XComm_Event.SMSCommandLevel2 { add { this.add_SMSCommandLevel2(value); } remove { this.remove_SMSCommandLevel2(value); } }
		event __XComm_SMSCommandLevel3EventHandler __XComm_Event.SMSCommandLevel3 { add { this.add_SMSCommandLevel3(value); } remove { this.remove_SMSCommandLevel3(value); } }
		event __XComm_SOSalarmEventHandler __XComm_Event.SOSalarm { add { this.add_SOSalarm(value); } remove { this.remove_SOSalarm(value); } }
		event __XComm_StatusAudioZoneEventHandler __XComm_Event.StatusAudioZone { add { this.add_StatusAudioZone(value); } remove { this.remove_StatusAudioZone(value); } }
		event __XComm_StatusAuxEventHandler __XComm_Event.StatusAux { add { this.add_StatusAux(value); } remove { this.remove_StatusAux(value); } }
		event __XComm_StatusDALIEventHandler __XComm_Event.StatusDALI { add { this.add_StatusDALI(value); } remove { this.remove_StatusDALI(value); } }
		event __XComm_StatusGSMEventHandler __XComm_Event.StatusGSM { add { this.add_StatusGSM(value); } remove { this.remove_StatusGSM(value); } }
		event __XComm_StatusOnOffDALIEventHandler __XComm_Event.StatusOnOffDALI { add { this.add_StatusOnOffDALI(value); } remove { this.remove_StatusOnOffDALI(value); } }
		event __XComm_SubWatchdogHotelEventHandler __XComm_Event.SubWatchdogHotel { add { this.add_SubWatchdogHotel(value); } remove { this.remove_SubWatchdogHotel(value); } }
		event __XComm_VideoMotionAlarmEventHandler __XComm_Event.VideoMotionAlarm { add { this.add_VideoMotionAlarm(value); } remove { this.remove_VideoMotionAlarm(value); } }
		event __XComm_WatchdogEventHandler __XComm_Event.Watchdog { add { this.add_Watchdog(value); } remove { this.remove_Watchdog(value); } }
		event __XComm_XCSmsStatusEventHandler __XComm_Event.XCSmsStatus { add { this.add_XCSmsStatus(value); } remove { this.remove_XCSmsStatus(value); } }
		event __XComm_XCommFaultEventHandler __XComm_Event.XCommFault { add { this.add_XCommFault(value); } remove { this.remove_XCommFault(value); } }
		event __XComm_XCommRXEventHandler __XComm_Event.XCommRX { add { this.add_XCommRX(value); } remove { this.remove_XCommRX(value); } }
		event __XComm_ZoneEventEventHandler __XComm_Event.ZoneEvent { add { this.add_ZoneEvent(value); } remove { this.remove_ZoneEvent(value); } }
		/// <summary>
		/// Adding or removing an event touches three places that must agree: the event in
		/// __XComm_Event, its delegate type, and an accessor pair here backed by add_ and remove_
		/// methods of that name.
		/// </summary>
		event __XComm_ZoneEventSTREventHandler __XComm_Event.ZoneEventSTR { add { this.add_ZoneEventSTR(value); } remove { this.remove_ZoneEventSTR(value); } }
		/// <summary>
		/// Unadvises every helper still listed and releases the connection point, as the last
		/// remove does.
		/// </summary>
		~__XComm_EventProvider()
		{
			// Locks the provider object itself, so this cleanup cannot interleave with other code
			// holding the same lock on this instance while it walks the list and releases the
			// connection point.
			System.Threading.Monitor.Enter(this);
			// The try covers every COM call below. An exception thrown out of a finalizer would
			// end the process, so any failure is swallowed by the empty catch, and the lock is
			// still released in finally.
			try
			{
				// When the connection point is null, the whole block is skipped and
				// m_aEventSinkHelpers is left holding whatever it holds.
				if (this.m_ConnectionPoint != null)
				{
					// If m_aEventSinkHelpers is null while the connection point is not, foreach
					// throws NullReferenceException. The catch swallows it, and the connection
					// point is then neither released nor nulled.
					foreach (__XComm_SinkHelper sinkHelper in this.m_aEventSinkHelpers)
					{
						// Each helper is detached by the cookie it stores, which identifies its
						// advised sink to the connection point. Example: with three helpers
						// listed, Unadvise runs three times. If the second call throws, the third
						// helper stays advised and control jumps to the catch, skipping the
						// release and both null assignments.
						this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
					}
					// Releases this wrapper's reference on the COM connection point only after all
					// helpers are unadvised, because Unadvise needs the live object.
					Marshal.ReleaseComObject(this.m_ConnectionPoint);
					// Nulling the field marks the provider as detached, so any later check of
					// m_ConnectionPoint, including the test above, finds nothing left to undo.
					this.m_ConnectionPoint = null;
					// The list is dropped along with the connection point, because its cookies
					// mean nothing once that point is released.
					this.m_aEventSinkHelpers = null;
				}
			}
			catch (Exception)
			{
			}
			finally
			{
				// Exit in finally pairs with the Enter above and releases the lock whether the
				// block completed, was skipped, or ended in the catch.
				System.Threading.Monitor.Exit(this);
			}
		}
	}
}
