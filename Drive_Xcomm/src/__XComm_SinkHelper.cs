/*
 * Relays events from the __XComm interface to managed delegates. __XComm_SinkHelper implements
 * __XComm, and each interface method checks the public delegate field with the matching name; if
 * one is set, it calls that delegate with the same arguments in the same order. Arguments that
 * arrive by ref are passed to the delegate by ref, so whatever a handler writes into them is what
 * the caller sees afterward. Owning code subscribes by assigning a delegate to a field, and an
 * unassigned field makes that event do nothing. The constructor is internal and leaves every
 * delegate null and m_dwCookie at zero.
 */
using System;
using System.Runtime.InteropServices;

namespace Drive_Xcomm
{

    /// <summary>
    /// ClassInterfaceType.None stops COM interop from generating a class interface for this type,
    /// so COM sees it only through the interfaces it implements, here __XComm. FHidden marks the
    /// type as hidden in the type library.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class __XComm_SinkHelper:__XComm
    {
        /// <summary>
        /// Each m_…Delegate field holds the handler for the method with the same event name.
        /// Assigning with = replaces any earlier handler. Using += builds a multicast delegate that
        /// calls each handler in turn, and all of them share the same ref variables, so a later
        /// handler sees what an earlier one wrote.
        /// </summary>
        public __XComm_ReadPhoneEventHandler m_ReadPhoneDelegate;

        public __XComm_ReadBandEventHandler m_ReadBandDelegate;

        public __XComm_StatusDALIEventHandler m_StatusDALIDelegate;

        public __XComm_StatusOnOffDALIEventHandler m_StatusOnOffDALIDelegate;

        public __XComm_DimmerBallastDALIEventHandler m_DimmerBallastDALIDelegate;

        public __XComm_DimmerGroupDALIEventHandler m_DimmerGroupDALIDelegate;

        public __XComm_HPDspStatusEventHandler m_HPDspStatusDelegate;

        public __XComm_StatusAudioZoneEventHandler m_StatusAudioZoneDelegate;

        public __XComm_AudioZoneLevelCmdEventHandler m_AudioZoneLevelCmdDelegate;

        public __XComm_HPAccessStatusEventHandler m_HPAccessStatusDelegate;

        public __XComm_ReadLogPhonePassEventHandler m_ReadLogPhonePassDelegate;

        public __XComm_StatusGSMEventHandler m_StatusGSMDelegate;

        public __XComm_ReadBandPhonePassEventHandler m_ReadBandPhonePassDelegate;

        /// <summary>
        /// Invoked by XCommRX with a by-value string and two ref ints, the only event here whose
        /// first argument is text and whose other two arguments are both int.
        /// </summary>
        public __XComm_XCommRXEventHandler m_XCommRXDelegate;

        public __XComm_CardStoredEventHandler m_CardStoredDelegate;

        public __XComm_CardDeletedEventHandler m_CardDeletedDelegate;

        public __XComm_CardReadErrorEventHandler m_CardReadErrorDelegate;

        public __XComm_CardCodeIErrorEventHandler m_CardCodeIErrorDelegate;

        public __XComm_CardPasswordErrorEventHandler m_CardPasswordErrorDelegate;

        public __XComm_CardInsertedEventHandler m_CardInsertedDelegate;

        public __XComm_InCardAEventHandler m_InCardADelegate;

        public __XComm_OutCardAEventHandler m_OutCardADelegate;

        public __XComm_InCardBEventHandler m_InCardBDelegate;

        public __XComm_OutCardBEventHandler m_OutCardBDelegate;

        public __XComm_ReadBarCodeEventHandler m_ReadBarCodeDelegate;

        public __XComm_ReadCardEventHandler m_ReadCardDelegate;

        public __XComm_ReadCardAEventHandler m_ReadCardADelegate;

        public __XComm_ReadCardBEventHandler m_ReadCardBDelegate;

        public __XComm_ReadPasswordEventHandler m_ReadPasswordDelegate;

        /// <summary>
        /// Holds the handler for XCommFault, which receives one by-value string and returns nothing
        /// to the caller through its arguments.
        /// </summary>
        public __XComm_XCommFaultEventHandler m_XCommFaultDelegate;

        public __XComm_ReadSMSEventHandler m_ReadSMSDelegate;

        public __XComm_SMSCommandLevel2EventHandler m_SMSCommandLevel2Delegate;

        public __XComm_SMSCommandLevel3EventHandler m_SMSCommandLevel3Delegate;

        public __XComm_MemoryStoredEventHandler m_MemoryStoredDelegate;

        public __XComm_MemoryDeletedEventHandler m_MemoryDeletedDelegate;

        public __XComm_CardDelayedEventHandler m_CardDelayedDelegate;

        public __XComm_RemoteCardDelayedEventHandler m_RemoteCardDelayedDelegate;

        public __XComm_ReadSocketEventHandler m_ReadSocketDelegate;

        public __XComm_ReadNumTransitionsEventHandler m_ReadNumTransitionsDelegate;

        public __XComm_ReadLogCardEventHandler m_ReadLogCardDelegate;

        public __XComm_DeletedAllTransitionsEventHandler m_DeletedAllTransitionsDelegate;

        public __XComm_VideoMotionAlarmEventHandler m_VideoMotionAlarmDelegate;

        public __XComm_ReadAIRQualityEventHandler m_ReadAIRQualityDelegate;

        public __XComm_FireEventEventHandler m_FireEventDelegate;

        public __XComm_DisplayReadEventHandler m_DisplayReadDelegate;

        public __XComm_ResetButtonDSPEventHandler m_ResetButtonDSPDelegate;

        public __XComm_DSPSwitchStatusEventHandler m_DSPSwitchStatusDelegate;

        public __XComm_ReadLogCassaforteEventHandler m_ReadLogCassaforteDelegate;

        public __XComm_ReadCardRecorderEventHandler m_ReadCardRecorderDelegate;

        public __XComm_AdditionalDataEventHandler m_AdditionalDataDelegate;

        public __XComm_ReadDimmerEventHandler m_ReadDimmerDelegate;

        public __XComm_ElectronTerminateEventHandler m_ElectronTerminateDelegate;

        public __XComm_ReadCardTVEventHandler m_ReadCardTVDelegate;

        public __XComm_RemovedCardTVEventHandler m_RemovedCardTVDelegate;

        public __XComm_PlayerMsgEventHandler m_PlayerMsgDelegate;

        public __XComm_HPStatusEventHandler m_HPStatusDelegate;

        public __XComm_HPStatusFullEventHandler m_HPStatusFullDelegate;

        public __XComm_HPReadLogCardEventHandler m_HPReadLogCardDelegate;

        public __XComm_XCSmsStatusEventHandler m_XCSmsStatusDelegate;

        public __XComm_MailMessageEventHandler m_MailMessageDelegate;

        public __XComm_IRcodeEventHandler m_IRcodeDelegate;

        public __XComm_WatchdogEventHandler m_WatchdogDelegate;

        public __XComm_AutocutEventHandler m_AutocutDelegate;

        public __XComm_StatusAuxEventHandler m_StatusAuxDelegate;

        public __XComm_SOSalarmEventHandler m_SOSalarmDelegate;

        public __XComm_SubWatchdogHotelEventHandler m_SubWatchdogHotelDelegate;

        public __XComm_HPStatusAuxTermoRegEventHandler m_HPStatusAuxTermoRegDelegate;

        public __XComm_IntrusionEventHandler m_IntrusionDelegate;

        public __XComm_CalledByRommEventHandler m_CalledByRommDelegate;

        public __XComm_ZoneEventEventHandler m_ZoneEventDelegate;

        public __XComm_ZoneEventSTREventHandler m_ZoneEventSTRDelegate;

        public __XComm_ReadLogGsmEventHandler m_ReadLogGsmDelegate;

        public __XComm_DSPSwitchONEventHandler m_DSPSwitchONDelegate;

        public __XComm_RingEventHandler m_RingDelegate;

        public __XComm_PhoneStoredEventHandler m_PhoneStoredDelegate;

        public __XComm_PhoneDeletedEventHandler m_PhoneDeletedDelegate;

        /// <summary>
        /// The constructor sets this to zero, and no other member of this class reads or writes it.
        /// Its value is whatever code outside the class stores in it.
        /// </summary>
        public int m_dwCookie;

        /// <summary>
        /// Forwards ReadPhone. a and b are inputs only, while c, d, e and f pass through by ref. If
        /// c arrives as 0 and the handler sets it to 5, the caller reads 5 after this returns; with
        /// no handler, c stays 0.
        /// </summary>
        public void ReadPhone(short a, string b, ref short c, ref short d, ref short e, ref bool f)
        {
            // This null check keeps an unsubscribed event harmless, because invoking a null
            // delegate throws NullReferenceException back into whoever raised the event.
            if (m_ReadPhoneDelegate != null)
            {
                // The ref keywords here pass the method's own parameter variables on, so the
                // handler's writes reach the caller without any copy-back step.
                m_ReadPhoneDelegate(a, b, ref c, ref d, ref e, ref f);
            }
        }

        /// <summary>
        /// Forwarding works as in ReadPhone, with one by-value int and seven ref values. A string
        /// cannot be changed in place, so the handler can only replace the ref strings d and e with
        /// different string objects.
        /// </summary>
        public void ReadBand(int a, ref int b, ref short c, ref string d, ref string e, ref short f, ref short g, ref short h)
        {
            if (m_ReadBandDelegate != null)
            {
                m_ReadBandDelegate(a, ref b, ref c, ref d, ref e, ref f, ref g, ref h);
            }
        }

        /// <summary>
        /// The three System.Array parameters are passed by ref. A handler can change elements of
        /// the arrays it receives, or it can assign a different array to c, d or e, and the caller
        /// then holds that new array.
        /// </summary>
        public void StatusDALI(int a, ref int b, ref System.Array c, ref System.Array d, ref System.Array e, ref short f, ref short g, ref short h)
        {
            if (m_StatusDALIDelegate != null)
            {
                m_StatusDALIDelegate(a, ref b, ref c, ref d, ref e, ref f, ref g, ref h);
            }
        }

        /// <summary>
        /// This is a smaller variant of StatusDALI with one ref array instead of three. It still
        /// lets the handler replace that array.
        /// </summary>
        public void StatusOnOffDALI(int a, ref int b, ref System.Array c, ref short d, ref short e, ref short f)
        {
            if (m_StatusOnOffDALIDelegate != null)
            {
                m_StatusOnOffDALIDelegate(a, ref b, ref c, ref d, ref e, ref f);
            }
        }

        /// <summary>
        /// Mixes ref byte values with ref arrays. Anything a handler writes into d or f must fit
        /// the byte range 0 to 255, or the assignment will not compile without a cast.
        /// </summary>
        public void DimmerBallastDALI(int a, ref int b, ref System.Array c, ref byte d, ref System.Array e, ref byte f, ref short g, ref short h, ref short i)
        {
            if (m_DimmerBallastDALIDelegate != null)
            {
                m_DimmerBallastDALIDelegate(a, ref b, ref c, ref d, ref e, ref f, ref g, ref h, ref i);
            }
        }

        /// <summary>
        /// The parameter list is identical to DimmerBallastDALI, but calls go to a separate field,
        /// so the two events can have different handlers even though their data has the same shape.
        /// </summary>
        public void DimmerGroupDALI(int a, ref int b, ref System.Array c, ref byte d, ref System.Array e, ref byte f, ref short g, ref short h, ref short i)
        {
            if (m_DimmerGroupDALIDelegate != null)
            {
                m_DimmerGroupDALIDelegate(a, ref b, ref c, ref d, ref e, ref f, ref g, ref h, ref i);
            }
        }

        /// <summary>
        /// Ten parameters, the first by value and the rest by ref. The four bools d to g can each
        /// be set by the handler.
        /// </summary>
        public void HPDspStatus(int a, ref int b, ref short c, ref bool d, ref bool e, ref bool f, ref bool g, ref short h, ref short i, ref short j)
        {
            if (m_HPDspStatusDelegate != null)
            {
                m_HPDspStatusDelegate(a, ref b, ref c, ref d, ref e, ref f, ref g, ref h, ref i, ref j);
            }
        }

        /// <summary>
        /// StatusAudioZone and AudioZoneLevelCmd both start with a by-value int, but their ref
        /// lists differ in order and length. A handler written for one cannot be assigned to the
        /// other's field.
        /// </summary>
        public void StatusAudioZone(int a, ref short b, ref int c, ref short d, ref short e, ref short f)
        {
            if (m_StatusAudioZoneDelegate != null)
            {
                m_StatusAudioZoneDelegate(a, ref b, ref c, ref d, ref e, ref f);
            }
        }

        public void AudioZoneLevelCmd(int a, ref short b, ref short c, ref int d, ref short e, ref short f, ref short g)
        {
            if (m_AudioZoneLevelCmdDelegate != null)
            {
                m_AudioZoneLevelCmdDelegate(a, ref b, ref c, ref d, ref e, ref f, ref g);
            }
        }

        /// <summary>
        /// c is of type AccessStatus, declared elsewhere, and goes to the handler by ref like the
        /// shorts that follow it.
        /// </summary>
        public void HPAccessStatus(int a, ref int b, ref AccessStatus c, ref short d, ref short e, ref short f)
        {
            if (m_HPAccessStatusDelegate != null)
            {
                m_HPAccessStatusDelegate(a, ref b, ref c, ref d, ref e, ref f);
            }
        }

        /// <summary>
        /// a is an object passed by value. The handler receives the same reference but cannot make
        /// the caller's variable point somewhere else, unlike the ref shorts b to d.
        /// </summary>
        public void ReadLogPhonePass(object a, ref short b, ref short c, ref short d)
        {
            if (m_ReadLogPhonePassDelegate != null)
            {
                m_ReadLogPhonePassDelegate(a, ref b, ref c, ref d);
            }
        }

        /// <summary>
        /// Eight ref values follow the by-value int: five ints, then three shorts, all writable by
        /// the handler.
        /// </summary>
        public void StatusGSM(int a, ref int b, ref int c, ref int d, ref int e, ref int f, ref short g, ref short h, ref short i)
        {
            if (m_StatusGSMDelegate != null)
            {
                m_StatusGSMDelegate(a, ref b, ref c, ref d, ref e, ref f, ref g, ref h, ref i);
            }
        }

        /// <summary>
        /// Four ref strings sit between b and the trailing shorts. Each can be replaced by the
        /// handler, including with null.
        /// </summary>
        public void ReadBandPhonePass(int a, ref short b, ref string c, ref string d, ref string e, ref string f, ref short g, ref short h, ref short i)
        {
            if (m_ReadBandPhonePassDelegate != null)
            {
                m_ReadBandPhonePassDelegate(a, ref b, ref c, ref d, ref e, ref f, ref g, ref h, ref i);
            }
        }

        public void XCommRX(string a, ref int b, ref int c)
        {
            if (m_XCommRXDelegate != null)
            {
                m_XCommRXDelegate(a, ref b, ref c);
            }
        }

        /// <summary>
        /// CardStored and CardDeleted share the same four-parameter shape, but each has its own
        /// field, so subscribing to one leaves the other silent.
        /// </summary>
        public void CardStored(int a, ref int b, ref short c, ref short d)
        {
            if (m_CardStoredDelegate != null)
            {
                m_CardStoredDelegate(a, ref b, ref c, ref d);
            }
        }

        public void CardDeleted(int a, ref int b, ref short c, ref short d)
        {
            if (m_CardDeletedDelegate != null)
            {
                m_CardDeletedDelegate(a, ref b, ref c, ref d);
            }
        }

        /// <summary>
        /// Unlike most events here, the first argument is a short rather than an int. A handler
        /// must match that type exactly to be assignable.
        /// </summary>
        public void CardReadError(short a, ref short b, ref short c, ref short d)
        {
            if (m_CardReadErrorDelegate != null)
            {
                m_CardReadErrorDelegate(a, ref b, ref c, ref d);
            }
        }

        /// <summary>
        /// Takes a by-value short followed by one ref int and three ref shorts.
        /// </summary>
        public void CardCodeIError(short a, ref int b, ref short c, ref short d, ref short e)
        {
            if (m_CardCodeIErrorDelegate != null)
            {
                m_CardCodeIErrorDelegate(a, ref b, ref c, ref d, ref e);
            }
        }

        public void CardPasswordError(short a, ref short b, ref short c, ref short d)
        {
            if (m_CardPasswordErrorDelegate != null)
            {
                m_CardPasswordErrorDelegate(a, ref b, ref c, ref d);
            }
        }

        /// <summary>
        /// Two ref ints and two ref strings follow the ref short b, and all of them can be
        /// rewritten by the handler.
        /// </summary>
        public void CardInserted(int a, ref short b, ref int c, ref int d, ref string e, ref string f)
        {
            if (m_CardInsertedDelegate != null)
            {
                m_CardInsertedDelegate(a, ref b, ref c, ref d, ref e, ref f);
            }
        }

        /// <summary>
        /// InCardA, OutCardA, InCardB and OutCardB share one eleven-parameter shape. Each forwards
        /// to its own field, so wiring one of them does not wire the others.
        /// </summary>
        public void InCardA(int a, ref int b, ref short c, ref string d, ref string e, ref short f, ref int g, ref int h, ref int i, ref int j, ref short k)
        {
            if (m_InCardADelegate != null)
            {
                m_InCardADelegate(a, ref b, ref c, ref d, ref e, ref f, ref g, ref h, ref i, ref j, ref k);
            }
        }

        public void OutCardA(int a, ref int b, ref short c, ref string d, ref string e, ref short f, ref int g, ref int h, ref int i, ref int j, ref short k)
        {
            if (m_OutCardADelegate != null)
            {
                m_OutCardADelegate(a, ref b, ref c, ref d, ref e, ref f, ref g, ref h, ref i, ref j, ref k);
            }
        }

        public void InCardB(int a, ref int b, ref short c, ref string d, ref string e, ref short f, ref int g, ref int h, ref int i, ref int j, ref short k)
        {
            if (m_InCardBDelegate != null)
            {
                m_InCardBDelegate(a, ref b, ref c, ref d, ref e, ref f, ref g, ref h, ref i, ref j, ref k);
            }
        }

        public void OutCardB(int a, ref int b, ref short c, ref string d, ref string e, ref short f, ref int g, ref int h, ref int i, ref int j, ref short k)
        {
            if (m_OutCardBDelegate != null)
            {
                m_OutCardBDelegate(a, ref b, ref c, ref d, ref e, ref f, ref g, ref h, ref i, ref j, ref k);
            }
        }

        /// <summary>
        /// The bar code arrives as a by-value string a, and the three ref shorts after it are open
        /// to the handler.
        /// </summary>
        public void ReadBarCode(string a, ref short b, ref short c, ref short d)
        {
            if (m_ReadBarCodeDelegate != null)
            {
                m_ReadBarCodeDelegate(a, ref b, ref c, ref d);
            }
        }

        /// <summary>
        /// d is a ref bool, so the handler can flip it, and the caller sees the new value once this
        /// returns.
        /// </summary>
        public void ReadCard(int a, ref short b, ref short c, ref bool d)
        {
            if (m_ReadCardDelegate != null)
            {
                m_ReadCardDelegate(a, ref b, ref c, ref d);
            }
        }

        /// <summary>
        /// ReadCardA and ReadCardB take the most parameters in this class, twelve each. Only a is
        /// by value, and the remaining eleven can be changed by the handler.
        /// </summary>
        public void ReadCardA(int a, ref int b, ref int c, ref short d, ref string e, ref string f, ref short g, ref int h, ref int i, ref int j, ref int k, ref short l)
        {
            if (m_ReadCardADelegate != null)
            {
                m_ReadCardADelegate(a, ref b, ref c, ref d, ref e, ref f, ref g, ref h, ref i, ref j, ref k, ref l);
            }
        }

        public void ReadCardB(int a, ref int b, ref int c, ref short d, ref string e, ref string f, ref short g, ref int h, ref int i, ref int j, ref int k, ref short l)
        {
            if (m_ReadCardBDelegate != null)
            {
                m_ReadCardBDelegate(a, ref b, ref c, ref d, ref e, ref f, ref g, ref h, ref i, ref j, ref k, ref l);
            }
        }

        /// <summary>
        /// Has only a single by-value string, so nothing a handler does can flow back to the caller
        /// through the arguments.
        /// </summary>
        public void ReadPassword(string a)
        {
            if (m_ReadPasswordDelegate != null)
            {
                m_ReadPasswordDelegate(a);
            }
        }

        /// <summary>
        /// Has the same one-string, by-value form as ReadPassword, routed to a separate field.
        /// </summary>
        public void XCommFault(string a)
        {
            if (m_XCommFaultDelegate != null)
            {
                m_XCommFaultDelegate(a);
            }
        }

        /// <summary>
        /// The first string is input only. b is a ref string that the handler may replace, for
        /// example changing it from null to some text, and the caller then reads the new value.
        /// </summary>
        public void ReadSMS(string a, ref string b)
        {
            if (m_ReadSMSDelegate != null)
            {
                m_ReadSMSDelegate(a, ref b);
            }
        }

        /// <summary>
        /// SMSCommandLevel2 and SMSCommandLevel3 have exactly the shape of ReadSMS. Three separate
        /// fields let each event have its own handler.
        /// </summary>
        public void SMSCommandLevel2(string a, ref string b)
        {
            if (m_SMSCommandLevel2Delegate != null)
            {
                m_SMSCommandLevel2Delegate(a, ref b);
            }
        }

        public void SMSCommandLevel3(string a, ref string b)
        {
            if (m_SMSCommandLevel3Delegate != null)
            {
                m_SMSCommandLevel3Delegate(a, ref b);
            }
        }

        /// <summary>
        /// MemoryStored, MemoryDeleted and CardDelayed share the shape of one by-value int and two
        /// ref shorts.
        /// </summary>
        public void MemoryStored(int a, ref short b, ref short c)
        {
            if (m_MemoryStoredDelegate != null)
            {
                m_MemoryStoredDelegate(a, ref b, ref c);
            }
        }

        public void MemoryDeleted(int a, ref short b, ref short c)
        {
            if (m_MemoryDeletedDelegate != null)
            {
                m_MemoryDeletedDelegate(a, ref b, ref c);
            }
        }

        public void CardDelayed(int a, ref short b, ref short c)
        {
            if (m_CardDelayedDelegate != null)
            {
                m_CardDelayedDelegate(a, ref b, ref c);
            }
        }

        /// <summary>
        /// d is a ref object, so the handler may replace it with any object or with null. The
        /// caller then receives that reference.
        /// </summary>
        public void RemoteCardDelayed(int a, ref short b, ref short c, ref object d)
        {
            if (m_RemoteCardDelayedDelegate != null)
            {
                m_RemoteCardDelayedDelegate(a, ref b, ref c, ref d);
            }
        }

        /// <summary>
        /// Text arrives by value in a, while the ref int b and ref string c can be written by the
        /// handler.
        /// </summary>
        public void ReadSocket(string a, ref int b, ref string c)
        {
            if (m_ReadSocketDelegate != null)
            {
                m_ReadSocketDelegate(a, ref b, ref c);
            }
        }

        /// <summary>
        /// Both counts after a are ref ints, so the handler can set them for the caller.
        /// </summary>
        public void ReadNumTransitions(int a, ref int b, ref int c)
        {
            if (m_ReadNumTransitionsDelegate != null)
            {
                m_ReadNumTransitionsDelegate(a, ref b, ref c);
            }
        }

        /// <summary>
        /// Mixes two ref strings, a ref bool and ref ints, with a trailing ref short, all writable.
        /// </summary>
        public void ReadLogCard(int a, ref int b, ref string c, ref string d, ref bool e, ref int f, ref int g, ref short h)
        {
            if (m_ReadLogCardDelegate != null)
            {
                m_ReadLogCardDelegate(a, ref b, ref c, ref d, ref e, ref f, ref g, ref h);
            }
        }

        /// <summary>
        /// This is the shortest int-led event: one by-value int and one ref int.
        /// </summary>
        public void DeletedAllTransitions(int a, ref int b)
        {
            if (m_DeletedAllTransitionsDelegate != null)
            {
                m_DeletedAllTransitionsDelegate(a, ref b);
            }
        }

        /// <summary>
        /// Starts with a by-value string, then a ref string and a ref short.
        /// </summary>
        public void VideoMotionAlarm(string a, ref string b, ref short c)
        {
            if (m_VideoMotionAlarmDelegate != null)
            {
                m_VideoMotionAlarmDelegate(a, ref b, ref c);
            }
        }

        /// <summary>
        /// Two ref bools come first after a, followed by three ref shorts.
        /// </summary>
        public void ReadAIRQuality(int a, ref bool b, ref bool c, ref short d, ref short e, ref short f)
        {
            if (m_ReadAIRQualityDelegate != null)
            {
                m_ReadAIRQualityDelegate(a, ref b, ref c, ref d, ref e, ref f);
            }
        }

        public void FireEvent(int a, ref string b, ref short c, ref short d)
        {
            if (m_FireEventDelegate != null)
            {
                m_FireEventDelegate(a, ref b, ref c, ref d);
            }
        }

        /// <summary>
        /// The by-value first argument is a short, and the four values after it are ref.
        /// </summary>
        public void DisplayRead(short a, ref string b, ref short c, ref short d, ref short e)
        {
            if (m_DisplayReadDelegate != null)
            {
                m_DisplayReadDelegate(a, ref b, ref c, ref d, ref e);
            }
        }

        public void ResetButtonDSP(short a, ref short b, ref short c)
        {
            if (m_ResetButtonDSPDelegate != null)
            {
                m_ResetButtonDSPDelegate(a, ref b, ref c);
            }
        }

        /// <summary>
        /// The first argument is a by-value bool, so the handler cannot change it. The three ref
        /// bools after it can be changed.
        /// </summary>
        public void DSPSwitchStatus(bool a, ref bool b, ref bool c, ref bool d, ref string e, ref short f, ref short g, ref short h)
        {
            if (m_DSPSwitchStatusDelegate != null)
            {
                m_DSPSwitchStatusDelegate(a, ref b, ref c, ref d, ref e, ref f, ref g, ref h);
            }
        }

        /// <summary>
        /// Four ref strings and a ref bool follow the by-value int.
        /// </summary>
        public void ReadLogCassaforte(int a, ref string b, ref string c, ref string d, ref string e, ref bool f, ref short g, ref short h, ref short i)
        {
            if (m_ReadLogCassaforteDelegate != null)
            {
                m_ReadLogCassaforteDelegate(a, ref b, ref c, ref d, ref e, ref f, ref g, ref h, ref i);
            }
        }

        public void ReadCardRecorder(int a, ref int b, ref short c, ref string d, ref string e)
        {
            if (m_ReadCardRecorderDelegate != null)
            {
                m_ReadCardRecorderDelegate(a, ref b, ref c, ref d, ref e);
            }
        }

        /// <summary>
        /// After the by-value int, five ref strings follow, more strings than any other event here.
        /// </summary>
        public void AdditionalData(int a, ref string b, ref string c, ref string d, ref string e, ref string f)
        {
            if (m_AdditionalDataDelegate != null)
            {
                m_AdditionalDataDelegate(a, ref b, ref c, ref d, ref e, ref f);
            }
        }

        /// <summary>
        /// Every parameter is a short, with only a by value.
        /// </summary>
        public void ReadDimmer(short a, ref short b, ref short c, ref short d, ref short e)
        {
            if (m_ReadDimmerDelegate != null)
            {
                m_ReadDimmerDelegate(a, ref b, ref c, ref d, ref e);
            }
        }

        /// <summary>
        /// A single by-value string, handled like ReadPassword.
        /// </summary>
        public void ElectronTerminate(string a)
        {
            if (m_ElectronTerminateDelegate != null)
            {
                m_ElectronTerminateDelegate(a);
            }
        }

        /// <summary>
        /// This is the only event whose first argument is a double, and a handler must declare it
        /// as double to match.
        /// </summary>
        public void ReadCardTV(double a, ref short b, ref short c)
        {
            if (m_ReadCardTVDelegate != null)
            {
                m_ReadCardTVDelegate(a, ref b, ref c);
            }
        }

        /// <summary>
        /// Has just two parameters: a by-value short and a ref short.
        /// </summary>
        public void RemovedCardTV(short a, ref short b)
        {
            if (m_RemovedCardTVDelegate != null)
            {
                m_RemovedCardTVDelegate(a, ref b);
            }
        }

        /// <summary>
        /// A ref string c sits between ref shorts, all writable by the handler.
        /// </summary>
        public void PlayerMsg(short a, ref short b, ref string c, ref short d)
        {
            if (m_PlayerMsgDelegate != null)
            {
                m_PlayerMsgDelegate(a, ref b, ref c, ref d);
            }
        }

        /// <summary>
        /// Takes only a ref array with no by-value input, so the handler may replace even the sole
        /// argument.
        /// </summary>
        public void HPStatus(ref System.Array a)
        {
            if (m_HPStatusDelegate != null)
            {
                m_HPStatusDelegate(ref a);
            }
        }

        /// <summary>
        /// Extends HPStatus with three ref shorts after the array.
        /// </summary>
        public void HPStatusFull(ref System.Array a, ref short b, ref short c, ref short d)
        {
            if (m_HPStatusFullDelegate != null)
            {
                m_HPStatusFullDelegate(ref a, ref b, ref c, ref d);
            }
        }

        /// <summary>
        /// Eleven parameters, led by a by-value short and then ref values of five different types.
        /// </summary>
        public void HPReadLogCard(short a, ref short b, ref int c, ref int d, ref int e, ref string f, ref string g, ref bool h, ref int i, ref int j, ref short k)
        {
            if (m_HPReadLogCardDelegate != null)
            {
                m_HPReadLogCardDelegate(a, ref b, ref c, ref d, ref e, ref f, ref g, ref h, ref i, ref j, ref k);
            }
        }

        /// <summary>
        /// Every argument is ref, including the first string, so the handler can rewrite all three.
        /// </summary>
        public void XCSmsStatus(ref string a, ref int b, ref string c)
        {
            if (m_XCSmsStatusDelegate != null)
            {
                m_XCSmsStatusDelegate(ref a, ref b, ref c);
            }
        }

        /// <summary>
        /// Unlike ReadPassword, the single string is ref, so a handler may hand back a different
        /// string.
        /// </summary>
        public void MailMessage(ref string a)
        {
            if (m_MailMessageDelegate != null)
            {
                m_MailMessageDelegate(ref a);
            }
        }

        /// <summary>
        /// All seven arguments are ref, with no by-value input at all.
        /// </summary>
        public void IRcode(ref int a, ref int b, ref int c, ref int d, ref int e, ref short f, ref short g)
        {
            if (m_IRcodeDelegate != null)
            {
                m_IRcodeDelegate(ref a, ref b, ref c, ref d, ref e, ref f, ref g);
            }
        }

        /// <summary>
        /// Watchdog and Autocut have the same bool-led shape and are kept on separate fields.
        /// </summary>
        public void Watchdog(bool a, ref string b, ref short c, ref short d, ref short e)
        {
            if (m_WatchdogDelegate != null)
            {
                m_WatchdogDelegate(a, ref b, ref c, ref d, ref e);
            }
        }

        public void Autocut(bool a, ref string b, ref short c, ref short d, ref short e)
        {
            if (m_AutocutDelegate != null)
            {
                m_AutocutDelegate(a, ref b, ref c, ref d, ref e);
            }
        }

        /// <summary>
        /// StatusAux, Ring and SubWatchdogHotel take a by-value string and three ref shorts.
        /// </summary>
        public void StatusAux(string a, ref short b, ref short c, ref short d)
        {
            if (m_StatusAuxDelegate != null)
            {
                m_StatusAuxDelegate(a, ref b, ref c, ref d);
            }
        }

        /// <summary>
        /// SOSalarm, Intrusion and CalledByRomm share one shape: a by-value bool and three ref
        /// shorts.
        /// </summary>
        public void SOSalarm(bool a, ref short b, ref short c, ref short d)
        {
            if (m_SOSalarmDelegate != null)
            {
                m_SOSalarmDelegate(a, ref b, ref c, ref d);
            }
        }

        public void SubWatchdogHotel(string a, ref short b, ref short c, ref short d)
        {
            if (m_SubWatchdogHotelDelegate != null)
            {
                m_SubWatchdogHotelDelegate(a, ref b, ref c, ref d);
            }
        }

        public void HPStatusAuxTermoReg(int a, ref int b, ref string c, ref short d, ref short e, ref short f)
        {
            if (m_HPStatusAuxTermoRegDelegate != null)
            {
                m_HPStatusAuxTermoRegDelegate(a, ref b, ref c, ref d, ref e, ref f);
            }
        }

        public void Intrusion(bool a, ref short b, ref short c, ref short d)
        {
            if (m_IntrusionDelegate != null)
            {
                m_IntrusionDelegate(a, ref b, ref c, ref d);
            }
        }

        public void CalledByRomm(bool a, ref short b, ref short c, ref short d)
        {
            if (m_CalledByRommDelegate != null)
            {
                m_CalledByRommDelegate(a, ref b, ref c, ref d);
            }
        }

        /// <summary>
        /// ZoneEvent passes b as a ref array, while ZoneEventSTR in the same position passes a ref
        /// string. Otherwise the two shapes match.
        /// </summary>
        public void ZoneEvent(short a, ref System.Array b, ref short c, ref short d, ref short e)
        {
            if (m_ZoneEventDelegate != null)
            {
                m_ZoneEventDelegate(a, ref b, ref c, ref d, ref e);
            }
        }

        public void ZoneEventSTR(short a, ref string b, ref short c, ref short d, ref short e)
        {
            if (m_ZoneEventSTRDelegate != null)
            {
                m_ZoneEventSTRDelegate(a, ref b, ref c, ref d, ref e);
            }
        }

        /// <summary>
        /// Nine parameters: a by-value string, then ref strings, shorts and ints that the handler
        /// may all rewrite.
        /// </summary>
        public void ReadLogGsm(string a, ref string b, ref short c, ref short d, ref string e, ref string f, ref int g, ref int h, ref short i)
        {
            if (m_ReadLogGsmDelegate != null)
            {
                m_ReadLogGsmDelegate(a, ref b, ref c, ref d, ref e, ref f, ref g, ref h, ref i);
            }
        }

        /// <summary>
        /// Similar to DSPSwitchStatus but without the ref string, so the bools are followed only by
        /// three ref shorts.
        /// </summary>
        public void DSPSwitchON(bool a, ref bool b, ref bool c, ref bool d, ref short e, ref short f, ref short g)
        {
            if (m_DSPSwitchONDelegate != null)
            {
                m_DSPSwitchONDelegate(a, ref b, ref c, ref d, ref e, ref f, ref g);
            }
        }

        public void Ring(string a, ref short b, ref short c, ref short d)
        {
            if (m_RingDelegate != null)
            {
                m_RingDelegate(a, ref b, ref c, ref d);
            }
        }

        /// <summary>
        /// PhoneStored and PhoneDeleted have identical shapes: a by-value string, a ref int and
        /// three ref shorts.
        /// </summary>
        public void PhoneStored(string a, ref int b, ref short c, ref short d, ref short e)
        {
            if (m_PhoneStoredDelegate != null)
            {
                m_PhoneStoredDelegate(a, ref b, ref c, ref d, ref e);
            }
        }

        public void PhoneDeleted(string a, ref int b, ref short c, ref short d, ref short e)
        {
            if (m_PhoneDeletedDelegate != null)
            {
                m_PhoneDeletedDelegate(a, ref b, ref c, ref d, ref e);
            }
        }

        /// <summary>
        /// Sets every field to the value the runtime would already give it, zero or null. A fresh
        /// sink therefore has no handlers, and every event method returns without effect until a
        /// field is assigned.
        /// </summary>
        internal __XComm_SinkHelper()
        {
            // Zero is also the default value of an int field, so the cookie starts at zero with or
            // without this line.
            m_dwCookie = 0;
            m_ReadPhoneDelegate = null;
            m_ReadBandDelegate = null;
            m_StatusDALIDelegate = null;
            m_StatusOnOffDALIDelegate = null;
            m_DimmerBallastDALIDelegate = null;
            m_DimmerGroupDALIDelegate = null;
            m_HPDspStatusDelegate = null;
            m_StatusAudioZoneDelegate = null;
            m_AudioZoneLevelCmdDelegate = null;
            m_HPAccessStatusDelegate = null;
            m_ReadLogPhonePassDelegate = null;
            m_StatusGSMDelegate = null;
            m_ReadBandPhonePassDelegate = null;
            m_XCommRXDelegate = null;
            m_CardStoredDelegate = null;
            m_CardDeletedDelegate = null;
            m_CardReadErrorDelegate = null;
            m_CardCodeIErrorDelegate = null;
            m_CardPasswordErrorDelegate = null;
            m_CardInsertedDelegate = null;
            m_InCardADelegate = null;
            m_OutCardADelegate = null;
            m_InCardBDelegate = null;
            m_OutCardBDelegate = null;
            m_ReadBarCodeDelegate = null;
            m_ReadCardDelegate = null;
            m_ReadCardADelegate = null;
            m_ReadCardBDelegate = null;
            m_ReadPasswordDelegate = null;
            m_XCommFaultDelegate = null;
            m_ReadSMSDelegate = null;
            m_SMSCommandLevel2Delegate = null;
            m_SMSCommandLevel3Delegate = null;
            m_MemoryStoredDelegate = null;
            m_MemoryDeletedDelegate = null;
            m_CardDelayedDelegate = null;
            m_RemoteCardDelayedDelegate = null;
            m_ReadSocketDelegate = null;
            m_ReadNumTransitionsDelegate = null;
            m_ReadLogCardDelegate = null;
            m_DeletedAllTransitionsDelegate = null;
            m_VideoMotionAlarmDelegate = null;
            m_ReadAIRQualityDelegate = null;
            m_FireEventDelegate = null;
            m_DisplayReadDelegate = null;
            m_ResetButtonDSPDelegate = null;
            m_DSPSwitchStatusDelegate = null;
            m_ReadLogCassaforteDelegate = null;
            m_ReadCardRecorderDelegate = null;
            m_AdditionalDataDelegate = null;
            m_ReadDimmerDelegate = null;
            m_ElectronTerminateDelegate = null;
            m_ReadCardTVDelegate = null;
            m_RemovedCardTVDelegate = null;
            m_PlayerMsgDelegate = null;
            m_HPStatusDelegate = null;
            m_HPStatusFullDelegate = null;
            m_HPReadLogCardDelegate = null;
            m_XCSmsStatusDelegate = null;
            m_MailMessageDelegate = null;
            m_IRcodeDelegate = null;
            m_WatchdogDelegate = null;
            m_AutocutDelegate = null;
            m_StatusAuxDelegate = null;
            m_SOSalarmDelegate = null;
            m_SubWatchdogHotelDelegate = null;
            m_HPStatusAuxTermoRegDelegate = null;
            m_IntrusionDelegate = null;
            m_CalledByRommDelegate = null;
            m_ZoneEventDelegate = null;
            m_ZoneEventSTRDelegate = null;
            m_ReadLogGsmDelegate = null;
            m_DSPSwitchONDelegate = null;
            m_RingDelegate = null;
            m_PhoneStoredDelegate = null;
            // Adding an event means adding a field, plus a method whose signature matches the
            // corresponding __XComm member. A new field starts null even without a line here.
            m_PhoneDeletedDelegate = null;
        }

    }

}
