/*
 * Turns each call the control makes on the __XComm interface into a call on the owning AxXComm,
 * using one pattern per event. First, every argument, whether by value or by ref, is packed into a
 * new event object of that event's own type. Next, the owner's matching RaiseOn method runs, with
 * the owner passed as sender. Last, only the ref arguments are read back from that object, because
 * changes to by-value arguments could not reach the caller anyway. The owner reference is the only
 * state, and it is fixed at construction. Because of ClassInterfaceType.None, COM sees this class
 * only through the interfaces it implements.
 */
using System;

namespace AxDrive_Xcomm
{
    /// <summary>
    /// The sink that AxXComm connects to the control's __XComm event interface: each event is
    /// handed to the wrapper's RaiseOn method, then the values of the ref parameters are copied
    /// back from the event object, so that what a handler changes reaches the control.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class AxXCommEventMulticaster : Drive_Xcomm.__XComm
    {

        /// <summary>
        /// The owner both supplies the RaiseOn methods and is passed as the sender argument to each
        /// of them. Only the constructor assigns it. If it is null, the first event throws a
        /// NullReferenceException at its RaiseOn call, before any ref value is copied back.
        /// </summary>
        private AxXComm parent;
        /// <summary>
        /// Does no other setup and checks nothing, so the caller must pass a non-null owner before
        /// this sink starts receiving events.
        /// </summary>
        public AxXCommEventMulticaster(AxXComm parent)
        {
            this.parent = parent;
        }

        /// <summary>
        /// The methods are virtual, so an override that does not call the base version skips both
        /// the raise and the copy-back. Here, code is input only, and the five strings go to the
        /// handlers and come back.
        /// </summary>
        public virtual void AdditionalData(int code, ref string data1, ref string data2, ref string data3, ref string data4, ref string data5)
        {
            // The object is built before raising, so handlers start from the values the control
            // passed in, not from defaults.
            __XComm_AdditionalDataEvent e = new __XComm_AdditionalDataEvent(code, data1, data2, data3, data4, data5);
            // If a handler throws, the copy-back lines below never run, so the ref arguments keep
            // the control's original values while the exception leaves this method.
            parent.RaiseOnAdditionalData(parent, e);
            // Copying happens after the raise so that handler edits are what the control receives.
            // Moving these lines above the raise would return the unchanged inputs.
            data1 = e.data1;
            data2 = e.data2;
            data3 = e.data3;
            data4 = e.data4;
            data5 = e.data5;
        }

        /// <summary>
        /// The status flag is input only. The data string and the three shorts are ref and are
        /// copied back.
        /// </summary>
        public virtual void Autocut(bool status, ref string data, ref short v_Address, ref short ind, ref short srv)
        {
            __XComm_AutocutEvent e = new __XComm_AutocutEvent(status, data, v_Address, ind, srv);
            parent.RaiseOnAutocut(parent, e);
            data = e.data;
            v_Address = e.v_Address;
            ind = e.ind;
            srv = e.srv;
        }

        /// <summary>
        /// The reader number is input only. The other four values round-trip through the event
        /// object.
        /// </summary>
        public virtual void CardCodeIError(short reader, ref int codeI, ref short v_Address, ref short ind, ref short srv)
        {
            __XComm_CardCodeIErrorEvent e = new __XComm_CardCodeIErrorEvent(reader, codeI, v_Address, ind, srv);
            parent.RaiseOnCardCodeIError(parent, e);
            codeI = e.codeI;
            v_Address = e.v_Address;
            ind = e.ind;
            srv = e.srv;
        }

        /// <summary>
        /// Has the same shape as CardStored, with nCard as input and tCard, ind and v_Address
        /// returned, so edits to one usually belong in both.
        /// </summary>
        public virtual void CardDeleted(int nCard, ref int tCard, ref short ind, ref short v_Address)
        {
            __XComm_CardDeletedEvent e = new __XComm_CardDeletedEvent(nCard, tCard, ind, v_Address);
            parent.RaiseOnCardDeleted(parent, e);
            tCard = e.tCard;
            ind = e.ind;
            v_Address = e.v_Address;
        }

        /// <summary>
        /// Has the same shape as MemoryDeleted and MemoryStored: the card number goes in, and ind
        /// and v_Address come back.
        /// </summary>
        public virtual void CardDelayed(int nCard, ref short ind, ref short v_Address)
        {
            __XComm_CardDelayedEvent e = new __XComm_CardDelayedEvent(nCard, ind, v_Address);
            parent.RaiseOnCardDelayed(parent, e);
            ind = e.ind;
            v_Address = e.v_Address;
        }

        public virtual void CardInserted(int numCard, ref short level, ref int data1, ref int data2, ref string xDate, ref string xHour)
        {
            __XComm_CardInsertedEvent e = new __XComm_CardInsertedEvent(numCard, level, data1, data2, xDate, xHour);
            parent.RaiseOnCardInserted(parent, e);
            level = e.level;
            data1 = e.data1;
            data2 = e.data2;
            xDate = e.xDate;
            xHour = e.xHour;
        }

        /// <summary>
        /// Matches CardReadError exactly in parameters and copy-back, differing only in the event
        /// type and the RaiseOn method it calls.
        /// </summary>
        public virtual void CardPasswordError(short reader, ref short v_Address, ref short ind, ref short srv)
        {
            __XComm_CardPasswordErrorEvent e = new __XComm_CardPasswordErrorEvent(reader, v_Address, ind, srv);
            parent.RaiseOnCardPasswordError(parent, e);
            v_Address = e.v_Address;
            ind = e.ind;
            srv = e.srv;
        }

        /// <summary>
        /// The reader number goes in, and v_Address, ind and srv come back in that order.
        /// </summary>
        public virtual void CardReadError(short reader, ref short v_Address, ref short ind, ref short srv)
        {
            __XComm_CardReadErrorEvent e = new __XComm_CardReadErrorEvent(reader, v_Address, ind, srv);
            parent.RaiseOnCardReadError(parent, e);
            v_Address = e.v_Address;
            ind = e.ind;
            srv = e.srv;
        }

        public virtual void CardStored(int nCard, ref int tCard, ref short ind, ref short v_Address)
        {
            __XComm_CardStoredEvent e = new __XComm_CardStoredEvent(nCard, tCard, ind, v_Address);
            parent.RaiseOnCardStored(parent, e);
            tCard = e.tCard;
            ind = e.ind;
            v_Address = e.v_Address;
        }

        /// <summary>
        /// Here v_Address is a by-value int, not a ref short, so only ind returns to the control.
        /// </summary>
        public virtual void DeletedAllTransitions(int v_Address, ref int ind)
        {
            __XComm_DeletedAllTransitionsEvent e = new __XComm_DeletedAllTransitionsEvent(v_Address, ind);
            parent.RaiseOnDeletedAllTransitions(parent, e);
            ind = e.ind;
        }

        /// <summary>
        /// The index is input only. The message and the three shorts are copied back.
        /// </summary>
        public virtual void DisplayRead(short index, ref string msg, ref short v_Address, ref short ind, ref short srv)
        {
            __XComm_DisplayReadEvent e = new __XComm_DisplayReadEvent(index, msg, v_Address, ind, srv);
            parent.RaiseOnDisplayRead(parent, e);
            msg = e.msg;
            v_Address = e.v_Address;
            ind = e.ind;
            srv = e.srv;
        }

        /// <summary>
        /// f1 is passed by value and cannot be returned. f2 to f4, mode, and the three address
        /// shorts are ref and are copied back.
        /// </summary>
        public virtual void DSPSwitchStatus(bool f1, ref bool f2, ref bool f3, ref bool f4, ref string mode, ref short v_Address, ref short ind, ref short srv)
        {
            __XComm_DSPSwitchStatusEvent e = new __XComm_DSPSwitchStatusEvent(f1, f2, f3, f4, mode, v_Address, ind, srv);
            parent.RaiseOnDSPSwitchStatus(parent, e);
            f2 = e.f2;
            f3 = e.f3;
            f4 = e.f4;
            mode = e.mode;
            v_Address = e.v_Address;
            ind = e.ind;
            srv = e.srv;
        }

        /// <summary>
        /// Has no ref parameters, so whatever handlers set on the event object never reaches the
        /// control. Only the raise happens.
        /// </summary>
        public virtual void ElectronTerminate(string nameDrive)
        {
            __XComm_ElectronTerminateEvent e = new __XComm_ElectronTerminateEvent(nameDrive);
            parent.RaiseOnElectronTerminate(parent, e);
        }

        /// <summary>
        /// The numeric code is input only. The message, ind and srv are returned.
        /// </summary>
        public virtual void FireEvent(int code, ref string msg, ref short ind, ref short srv)
        {
            __XComm_FireEventEvent e = new __XComm_FireEventEvent(code, msg, ind, srv);
            parent.RaiseOnFireEvent(parent, e);
            msg = e.msg;
            ind = e.ind;
            srv = e.srv;
        }

        /// <summary>
        /// Only master is input. The other ten values, including the endCard flag, are copied back
        /// one by one after the raise.
        /// </summary>
        public virtual void HPReadLogCard(short master, ref short slave, ref int card, ref int data, ref int status, ref string xHour, ref string xDate, ref bool endCard, ref int v_Address, ref int ind, ref short srv)
        {
            __XComm_HPReadLogCardEvent e = new __XComm_HPReadLogCardEvent(master, slave, card, data, status, xHour, xDate, endCard, v_Address, ind, srv);
            parent.RaiseOnHPReadLogCard(parent, e);
            slave = e.slave;
            card = e.card;
            data = e.data;
            status = e.status;
            xHour = e.xHour;
            xDate = e.xDate;
            endCard = e.endCard;
            v_Address = e.v_Address;
            ind = e.ind;
            srv = e.srv;
        }

        /// <summary>
        /// The control receives whatever array e.data refers to once the handlers return. If a
        /// handler assigns a different array, that array is what the control gets back.
        /// </summary>
        public virtual void HPStatus(ref System.Array data)
        {
            __XComm_HPStatusEvent e = new __XComm_HPStatusEvent(data);
            parent.RaiseOnHPStatus(parent, e);
            data = e.data;
        }

        /// <summary>
        /// The int master is input only. slave, data and the three shorts are returned.
        /// </summary>
        public virtual void HPStatusAuxTermoReg(int master, ref int slave, ref string data, ref short v_Address, ref short ind, ref short srv)
        {
            __XComm_HPStatusAuxTermoRegEvent e = new __XComm_HPStatusAuxTermoRegEvent(master, slave, data, v_Address, ind, srv);
            parent.RaiseOnHPStatusAuxTermoReg(parent, e);
            slave = e.slave;
            data = e.data;
            v_Address = e.v_Address;
            ind = e.ind;
            srv = e.srv;
        }

        /// <summary>
        /// Handles the array the same way as HPStatus, plus three address shorts.
        /// </summary>
        public virtual void HPStatusFull(ref System.Array data, ref short v_Address, ref short ind, ref short srv)
        {
            __XComm_HPStatusFullEvent e = new __XComm_HPStatusFullEvent(data, v_Address, ind, srv);
            parent.RaiseOnHPStatusFull(parent, e);
            data = e.data;
            v_Address = e.v_Address;
            ind = e.ind;
            srv = e.srv;
        }

        /// <summary>
        /// InCardA, InCardB, OutCardA and OutCardB have identical parameter lists and copy-back
        /// lists, differing only in event type and RaiseOn method, so a change to one usually must
        /// be repeated in the other three.
        /// </summary>
        public virtual void InCardA(int codeImp, ref int numCard, ref short level, ref string dataScad, ref string hourScad, ref short timeframes, ref int optValue1, ref int optvalue2, ref int v_Address, ref int ind, ref short srv)
        {
            __XComm_InCardAEvent e = new __XComm_InCardAEvent(codeImp, numCard, level, dataScad, hourScad, timeframes, optValue1, optvalue2, v_Address, ind, srv);
            parent.RaiseOnInCardA(parent, e);
            numCard = e.numCard;
            level = e.level;
            dataScad = e.dataScad;
            hourScad = e.hourScad;
            timeframes = e.timeframes;
            optValue1 = e.optValue1;
            optvalue2 = e.optvalue2;
            v_Address = e.v_Address;
            ind = e.ind;
            srv = e.srv;
        }

        /// <summary>
        /// The B counterpart of InCardA: codeImp goes in, and ten values come back.
        /// </summary>
        public virtual void InCardB(int codeImp, ref int numCard, ref short level, ref string dataScad, ref string hourScad, ref short timeframes, ref int optValue1, ref int optvalue2, ref int v_Address, ref int ind, ref short srv)
        {
            __XComm_InCardBEvent e = new __XComm_InCardBEvent(codeImp, numCard, level, dataScad, hourScad, timeframes, optValue1, optvalue2, v_Address, ind, srv);
            parent.RaiseOnInCardB(parent, e);
            numCard = e.numCard;
            level = e.level;
            dataScad = e.dataScad;
            hourScad = e.hourScad;
            timeframes = e.timeframes;
            optValue1 = e.optValue1;
            optvalue2 = e.optvalue2;
            v_Address = e.v_Address;
            ind = e.ind;
            srv = e.srv;
        }

        /// <summary>
        /// The status flag is input only. Address, ind and srv are returned.
        /// </summary>
        public virtual void Intrusion(bool status, ref short v_Address, ref short ind, ref short srv)
        {
            __XComm_IntrusionEvent e = new __XComm_IntrusionEvent(status, v_Address, ind, srv);
            parent.RaiseOnIntrusion(parent, e);
            v_Address = e.v_Address;
            ind = e.ind;
            srv = e.srv;
        }

        /// <summary>
        /// Every parameter is ref, so all seven are copied back and none is input only.
        /// </summary>
        public virtual void IRcode(ref int iR_Type, ref int codeA, ref int codeB, ref int codeC, ref int codeD, ref short ind, ref short srv)
        {
            __XComm_IRcodeEvent e = new __XComm_IRcodeEvent(iR_Type, codeA, codeB, codeC, codeD, ind, srv);
            parent.RaiseOnIRcode(parent, e);
            iR_Type = e.iR_Type;
            codeA = e.codeA;
            codeB = e.codeB;
            codeC = e.codeC;
            codeD = e.codeD;
            ind = e.ind;
            srv = e.srv;
        }

        /// <summary>
        /// Takes a single ref string, which goes out to the handlers and comes back.
        /// </summary>
        public virtual void MailMessage(ref string msg)
        {
            __XComm_MailMessageEvent e = new __XComm_MailMessageEvent(msg);
            parent.RaiseOnMailMessage(parent, e);
            msg = e.msg;
        }

        /// <summary>
        /// Shares its shape with MemoryStored and CardDelayed.
        /// </summary>
        public virtual void MemoryDeleted(int nCard, ref short ind, ref short v_Address)
        {
            __XComm_MemoryDeletedEvent e = new __XComm_MemoryDeletedEvent(nCard, ind, v_Address);
            parent.RaiseOnMemoryDeleted(parent, e);
            ind = e.ind;
            v_Address = e.v_Address;
        }

        /// <summary>
        /// The card number is input only, and ind and v_Address are returned.
        /// </summary>
        public virtual void MemoryStored(int nCard, ref short ind, ref short v_Address)
        {
            __XComm_MemoryStoredEvent e = new __XComm_MemoryStoredEvent(nCard, ind, v_Address);
            parent.RaiseOnMemoryStored(parent, e);
            ind = e.ind;
            v_Address = e.v_Address;
        }

        /// <summary>
        /// The outbound A counterpart of InCardA. It has the same parameters and the same copy-back
        /// order.
        /// </summary>
        public virtual void OutCardA(int codeImp, ref int numCard, ref short level, ref string dataScad, ref string hourScad, ref short timeframes, ref int optValue1, ref int optvalue2, ref int v_Address, ref int ind, ref short srv)
        {
            __XComm_OutCardAEvent e = new __XComm_OutCardAEvent(codeImp, numCard, level, dataScad, hourScad, timeframes, optValue1, optvalue2, v_Address, ind, srv);
            parent.RaiseOnOutCardA(parent, e);
            numCard = e.numCard;
            level = e.level;
            dataScad = e.dataScad;
            hourScad = e.hourScad;
            timeframes = e.timeframes;
            optValue1 = e.optValue1;
            optvalue2 = e.optvalue2;
            v_Address = e.v_Address;
            ind = e.ind;
            srv = e.srv;
        }

        /// <summary>
        /// Mirrors OutCardA line for line, apart from the event type and the RaiseOn method.
        /// </summary>
        public virtual void OutCardB(int codeImp, ref int numCard, ref short level, ref string dataScad, ref string hourScad, ref short timeframes, ref int optValue1, ref int optvalue2, ref int v_Address, ref int ind, ref short srv)
        {
            __XComm_OutCardBEvent e = new __XComm_OutCardBEvent(codeImp, numCard, level, dataScad, hourScad, timeframes, optValue1, optvalue2, v_Address, ind, srv);
            parent.RaiseOnOutCardB(parent, e);
            numCard = e.numCard;
            level = e.level;
            dataScad = e.dataScad;
            hourScad = e.hourScad;
            timeframes = e.timeframes;
            optValue1 = e.optValue1;
            optvalue2 = e.optvalue2;
            v_Address = e.v_Address;
            ind = e.ind;
            srv = e.srv;
        }

        /// <summary>
        /// The player id is input only. codeMsg, msg and srv come back.
        /// </summary>
        public virtual void PlayerMsg(short id_Player, ref short codeMsg, ref string msg, ref short srv)
        {
            __XComm_PlayerMsgEvent e = new __XComm_PlayerMsgEvent(id_Player, codeMsg, msg, srv);
            parent.RaiseOnPlayerMsg(parent, e);
            codeMsg = e.codeMsg;
            msg = e.msg;
            srv = e.srv;
        }

        /// <summary>
        /// The measured value is input only. The two flags and the three shorts are returned.
        /// </summary>
        public virtual void ReadAIRQuality(int value, ref bool alarm, ref bool faultSensor, ref short v_Address, ref short ind, ref short srv)
        {
            __XComm_ReadAIRQualityEvent e = new __XComm_ReadAIRQualityEvent(value, alarm, faultSensor, v_Address, ind, srv);
            parent.RaiseOnReadAIRQuality(parent, e);
            alarm = e.alarm;
            faultSensor = e.faultSensor;
            v_Address = e.v_Address;
            ind = e.ind;
            srv = e.srv;
        }

        /// <summary>
        /// The card identifier arrives as a by-value string here, so it is not returned. Only ind,
        /// v_Address and srv are copied back.
        /// </summary>
        public virtual void ReadBarCode(string nCard, ref short ind, ref short v_Address, ref short srv)
        {
            __XComm_ReadBarCodeEvent e = new __XComm_ReadBarCodeEvent(nCard, ind, v_Address, srv);
            parent.RaiseOnReadBarCode(parent, e);
            ind = e.ind;
            v_Address = e.v_Address;
            srv = e.srv;
        }

        public virtual void ReadCard(int nCard, ref short ind, ref short v_Address, ref bool endCard)
        {
            __XComm_ReadCardEvent e = new __XComm_ReadCardEvent(nCard, ind, v_Address, endCard);
            // Calls RaiseOnReadCardEvent, whose name ends in Event, unlike the plain RaiseOn names
            // used elsewhere. ReadDimmer, ReadLogCard, ReadLogCassaforte and ResetButtonDSP follow
            // the same naming.
            parent.RaiseOnReadCardEvent(parent, e);
            ind = e.ind;
            v_Address = e.v_Address;
            endCard = e.endCard;
        }

        /// <summary>
        /// codeImp is input only. The card number, level and both expiry strings are returned.
        /// </summary>
        public virtual void ReadCardRecorder(int codeImp, ref int cardNum, ref short level, ref string dateScad, ref string hourScad)
        {
            __XComm_ReadCardRecorderEvent e = new __XComm_ReadCardRecorderEvent(codeImp, cardNum, level, dateScad, hourScad);
            parent.RaiseOnReadCardRecorder(parent, e);
            cardNum = e.cardNum;
            level = e.level;
            dateScad = e.dateScad;
            hourScad = e.hourScad;
        }

        /// <summary>
        /// Like InCardA, but with an extra cardError between numCard and level. That value is
        /// passed in and copied back in the same position.
        /// </summary>
        public virtual void ReadCardA(int codeImp, ref int numCard, ref int cardError, ref short level, ref string dataScad, ref string hourScad, ref short timeframes, ref int optValue1, ref int optvalue2, ref int v_Address, ref int ind, ref short srv)
        {
            __XComm_ReadCardAEvent e = new __XComm_ReadCardAEvent(codeImp, numCard, cardError, level, dataScad, hourScad, timeframes, optValue1, optvalue2, v_Address, ind, srv);
            parent.RaiseOnReadCardA(parent, e);
            numCard = e.numCard;
            cardError = e.cardError;
            level = e.level;
            dataScad = e.dataScad;
            hourScad = e.hourScad;
            timeframes = e.timeframes;
            optValue1 = e.optValue1;
            optvalue2 = e.optvalue2;
            v_Address = e.v_Address;
            ind = e.ind;
            srv = e.srv;
        }

        public virtual void ReadCardB(int codeImp, ref int numCard, ref int cardError, ref short level, ref string dataScad, ref string hourScad, ref short timeframes, ref int optValue1, ref int optvalue2, ref int v_Address, ref int ind, ref short srv)
        {
            // The B twin of ReadCardA. The two must be kept identical apart from type names.
            __XComm_ReadCardBEvent e = new __XComm_ReadCardBEvent(codeImp, numCard, cardError, level, dataScad, hourScad, timeframes, optValue1, optvalue2, v_Address, ind, srv);
            parent.RaiseOnReadCardB(parent, e);
            numCard = e.numCard;
            cardError = e.cardError;
            level = e.level;
            dataScad = e.dataScad;
            hourScad = e.hourScad;
            timeframes = e.timeframes;
            optValue1 = e.optValue1;
            optvalue2 = e.optvalue2;
            v_Address = e.v_Address;
            ind = e.ind;
            srv = e.srv;
        }

        /// <summary>
        /// The tag code is a by-value double and input only. Only ind and srv return.
        /// </summary>
        public virtual void ReadCardTV(double codeTag, ref short ind, ref short srv)
        {
            __XComm_ReadCardTVEvent e = new __XComm_ReadCardTVEvent(codeTag, ind, srv);
            parent.RaiseOnReadCardTV(parent, e);
            ind = e.ind;
            srv = e.srv;
        }

        /// <summary>
        /// The register is input only. value, ind, v_Address and srv come back.
        /// </summary>
        public virtual void ReadDimmer(short register, ref short value, ref short ind, ref short v_Address, ref short srv)
        {
            __XComm_ReadDimmerEvent e = new __XComm_ReadDimmerEvent(register, value, ind, v_Address, srv);
            parent.RaiseOnReadDimmerEvent(parent, e);
            value = e.value;
            ind = e.ind;
            v_Address = e.v_Address;
            srv = e.srv;
        }

        /// <summary>
        /// The card number is input only. The status, time strings, endCard flag and three address
        /// values are returned.
        /// </summary>
        public virtual void ReadLogCard(int card, ref int status, ref string xHour, ref string xDate, ref bool endCard, ref int v_Address, ref int ind, ref short srv)
        {
            __XComm_ReadLogCardEvent e = new __XComm_ReadLogCardEvent(card, status, xHour, xDate, endCard, v_Address, ind, srv);
            parent.RaiseOnReadLogCardEvent(parent, e);
            status = e.status;
            xHour = e.xHour;
            xDate = e.xDate;
            endCard = e.endCard;
            v_Address = e.v_Address;
            ind = e.ind;
            srv = e.srv;
        }

        /// <summary>
        /// The numeric code is input only. Eight values come back, including the endLog flag.
        /// </summary>
        public virtual void ReadLogCassaforte(int code, ref string logCode, ref string log, ref string xHour, ref string xDate, ref bool endLog, ref short v_Address, ref short ind, ref short srv)
        {
            __XComm_ReadLogCassaforteEvent e = new __XComm_ReadLogCassaforteEvent(code, logCode, log, xHour, xDate, endLog, v_Address, ind, srv);
            parent.RaiseOnReadLogCassaforteEvent(parent, e);
            logCode = e.logCode;
            log = e.log;
            xHour = e.xHour;
            xDate = e.xDate;
            endLog = e.endLog;
            v_Address = e.v_Address;
            ind = e.ind;
            srv = e.srv;
        }

        /// <summary>
        /// The transition count is input only. The int v_Address and ind are returned.
        /// </summary>
        public virtual void ReadNumTransitions(int numTrans, ref int v_Address, ref int ind)
        {
            __XComm_ReadNumTransitionsEvent e = new __XComm_ReadNumTransitionsEvent(numTrans, v_Address, ind);
            parent.RaiseOnReadNumTransitions(parent, e);
            v_Address = e.v_Address;
            ind = e.ind;
        }

        /// <summary>
        /// Has no ref parameters, so nothing flows back to the control, and only the raise takes
        /// place.
        /// </summary>
        public virtual void ReadPassword(string pass)
        {
            __XComm_ReadPasswordEvent e = new __XComm_ReadPasswordEvent(pass);
            parent.RaiseOnReadPassword(parent, e);
        }

        /// <summary>
        /// The phone number is input only, and the message string round-trips.
        /// </summary>
        public virtual void ReadSMS(string phoneNumber, ref string msg)
        {
            __XComm_ReadSMSEvent e = new __XComm_ReadSMSEvent(phoneNumber, msg);
            parent.RaiseOnReadSMS(parent, e);
            msg = e.msg;
        }

        /// <summary>
        /// The IP string is input only. The port and the message are returned.
        /// </summary>
        public virtual void ReadSocket(string iP, ref int port, ref string msg)
        {
            __XComm_ReadSocketEvent e = new __XComm_ReadSocketEvent(iP, port, msg);
            parent.RaiseOnReadSocket(parent, e);
            port = e.port;
            msg = e.msg;
        }

        /// <summary>
        /// remoteIP is typed as object, so the control receives whatever object e.remoteIP holds
        /// after the handlers return.
        /// </summary>
        public virtual void RemoteCardDelayed(int nCard, ref short ind, ref short v_Address, ref object remoteIP)
        {
            __XComm_RemoteCardDelayedEvent e = new __XComm_RemoteCardDelayedEvent(nCard, ind, v_Address, remoteIP);
            parent.RaiseOnRemoteCardDelayed(parent, e);
            ind = e.ind;
            v_Address = e.v_Address;
            remoteIP = e.remoteIP;
        }

        /// <summary>
        /// ind is by value here, so only srv returns to the control.
        /// </summary>
        public virtual void RemovedCardTV(short ind, ref short srv)
        {
            __XComm_RemovedCardTVEvent e = new __XComm_RemovedCardTVEvent(ind, srv);
            parent.RaiseOnRemovedCardTV(parent, e);
            srv = e.srv;
        }

        /// <summary>
        /// v_Address is by value here, unlike in most events, so only ind and srv are copied back.
        /// </summary>
        public virtual void ResetButtonDSP(short v_Address, ref short ind, ref short srv)
        {
            __XComm_ResetButtonDSPEvent e = new __XComm_ResetButtonDSPEvent(v_Address, ind, srv);
            parent.RaiseOnResetButtonDSPEvent(parent, e);
            ind = e.ind;
            srv = e.srv;
        }

        /// <summary>
        /// Same shape as SMSCommandLevel3 and ReadSMS: the number goes in, and the message
        /// round-trips.
        /// </summary>
        public virtual void SMSCommandLevel2(string phoneNumber, ref string msg)
        {
            __XComm_SMSCommandLevel2Event e = new __XComm_SMSCommandLevel2Event(phoneNumber, msg);
            parent.RaiseOnSMSCommandLevel2(parent, e);
            msg = e.msg;
        }

        /// <summary>
        /// Differs from SMSCommandLevel2 only in the event type and the RaiseOn method.
        /// </summary>
        public virtual void SMSCommandLevel3(string phoneNumber, ref string msg)
        {
            __XComm_SMSCommandLevel3Event e = new __XComm_SMSCommandLevel3Event(phoneNumber, msg);
            parent.RaiseOnSMSCommandLevel3(parent, e);
            msg = e.msg;
        }

        /// <summary>
        /// The status flag is input only. The three shorts return, as in Intrusion.
        /// </summary>
        public virtual void SOSalarm(bool status, ref short v_Address, ref short ind, ref short srv)
        {
            __XComm_SOSalarmEvent e = new __XComm_SOSalarmEvent(status, v_Address, ind, srv);
            parent.RaiseOnSOSalarm(parent, e);
            v_Address = e.v_Address;
            ind = e.ind;
            srv = e.srv;
        }

        /// <summary>
        /// The data string is by value and not returned. Only the three address shorts come back.
        /// </summary>
        public virtual void StatusAux(string data, ref short v_Address, ref short ind, ref short srv)
        {
            __XComm_StatusAuxEvent e = new __XComm_StatusAuxEvent(data, v_Address, ind, srv);
            parent.RaiseOnStatusAux(parent, e);
            v_Address = e.v_Address;
            ind = e.ind;
            srv = e.srv;
        }

        /// <summary>
        /// Same shape as StatusAux: the string goes in, and three shorts come back.
        /// </summary>
        public virtual void SubWatchdogHotel(string data, ref short v_Address, ref short ind, ref short srv)
        {
            __XComm_SubWatchdogHotelEvent e = new __XComm_SubWatchdogHotelEvent(data, v_Address, ind, srv);
            parent.RaiseOnSubWatchdogHotel(parent, e);
            v_Address = e.v_Address;
            ind = e.ind;
            srv = e.srv;
        }

        /// <summary>
        /// The host IP is input only. The host name and srv are returned.
        /// </summary>
        public virtual void VideoMotionAlarm(string hostIP, ref string hostname, ref short srv)
        {
            __XComm_VideoMotionAlarmEvent e = new __XComm_VideoMotionAlarmEvent(hostIP, hostname, srv);
            parent.RaiseOnVideoMotionAlarm(parent, e);
            hostname = e.hostname;
            srv = e.srv;
        }

        /// <summary>
        /// Same shape as Autocut: a status flag in, and data plus three shorts back.
        /// </summary>
        public virtual void Watchdog(bool status, ref string data, ref short v_Address, ref short ind, ref short srv)
        {
            __XComm_WatchdogEvent e = new __XComm_WatchdogEvent(status, data, v_Address, ind, srv);
            parent.RaiseOnWatchdog(parent, e);
            data = e.data;
            v_Address = e.v_Address;
            ind = e.ind;
            srv = e.srv;
        }

        /// <summary>
        /// All three parameters are ref, including the phone number, so each one is copied back.
        /// </summary>
        public virtual void XCSmsStatus(ref string phoneNumber, ref int nodeAddress, ref string msg)
        {
            __XComm_XCSmsStatusEvent e = new __XComm_XCSmsStatusEvent(phoneNumber, nodeAddress, msg);
            parent.RaiseOnXCSmsStatus(parent, e);
            phoneNumber = e.phoneNumber;
            nodeAddress = e.nodeAddress;
            msg = e.msg;
        }

        /// <summary>
        /// Input only. Handler changes to the event object have no effect on the control.
        /// </summary>
        public virtual void XCommFault(string msg)
        {
            __XComm_XCommFaultEvent e = new __XComm_XCommFaultEvent(msg);
            parent.RaiseOnXCommFault(parent, e);
        }

        /// <summary>
        /// The message is input only. Both integer codes are copied back.
        /// </summary>
        public virtual void XCommRX(string msg, ref int code, ref int xSCode)
        {
            __XComm_XCommRXEvent e = new __XComm_XCommRXEvent(msg, code, xSCode);
            parent.RaiseOnXCommRX(parent, e);
            code = e.code;
            xSCode = e.xSCode;
        }

        // The events below have no event on AxXComm, which was made from an earlier version of
        // the control: there is nothing to hand them on to.

        public virtual void AudioZoneLevelCmd(int masterIO, ref short zone, ref short cmd, ref int value, ref short v_Address, ref short ind, ref short srv)
        {
        }

        /// <summary>
        /// The interface requires a body for each of its members. With an empty body, every ref
        /// argument goes back to the control exactly as it was passed.
        /// </summary>
        public virtual void CalledByRomm(bool status, ref short v_Address, ref short ind, ref short srv)
        {
        }

        /// <summary>
        /// No event object is built, so no handler on the owner runs for this call.
        /// </summary>
        public virtual void DimmerBallastDALI(int masterIO, ref int slaveIO, ref System.Array dimmerL1, ref byte fadeL1, ref System.Array dimmerL2, ref byte fadeL2, ref short v_Address, ref short ind, ref short srv)
        {
        }

        public virtual void DimmerGroupDALI(int masterIO, ref int slaveIO, ref System.Array groupL1, ref byte fadeL1, ref System.Array groupL2, ref byte fadeL2, ref short v_Address, ref short ind, ref short srv)
        {
        }

        public virtual void DSPSwitchON(bool f1, ref bool f2, ref bool f3, ref bool f4, ref short v_Address, ref short ind, ref short srv)
        {
        }

        /// <summary>
        /// The flag parameter's type comes from the Drive_Xcomm interop assembly. Like the other
        /// ref values here, it is returned untouched.
        /// </summary>
        public virtual void HPAccessStatus(int masterIO, ref int slaveIO, ref Drive_Xcomm.AccessStatus flag, ref short v_Address, ref short ind, ref short srv)
        {
        }

        public virtual void HPDspStatus(int masterIO, ref int slaveIO, ref short page, ref bool f1, ref bool f2, ref bool f3, ref bool f4, ref short v_Address, ref short ind, ref short srv)
        {
        }

        public virtual void PhoneDeleted(string nPhone, ref int tCard, ref short ind, ref short v_Address, ref short srv)
        {
        }

        public virtual void PhoneStored(string nPhone, ref int tCard, ref short ind, ref short v_Address, ref short srv)
        {
        }

        public virtual void ReadBand(int masterIO, ref int slaveIO, ref short band, ref string startHour, ref string stopHour, ref short v_Address, ref short ind, ref short srv)
        {
        }

        public virtual void ReadBandPhonePass(int masterIO, ref short nBand, ref string startHour, ref string startMinute, ref string stopHour, ref string stopMinute, ref short v_Address, ref short ind, ref short srv)
        {
        }

        public virtual void ReadLogGsm(string xEvent, ref string xCode, ref short numMsg, ref short numPhone, ref string xHour, ref string xDate, ref int v_Address, ref int ind, ref short srv)
        {
        }

        public virtual void ReadLogPhonePass(object msg, ref short v_Address, ref short ind, ref short srv)
        {
        }

        public virtual void ReadPhone(short master, string nPhone, ref short ind, ref short v_Address, ref short srv, ref bool endPhone)
        {
        }

        public virtual void Ring(string phone, ref short v_Address, ref short ind, ref short srv)
        {
        }

        public virtual void StatusAudioZone(int masterIO, ref short zone, ref int value, ref short v_Address, ref short ind, ref short srv)
        {
        }

        /// <summary>
        /// The three arrays are returned to the control as the same references it passed in.
        /// </summary>
        public virtual void StatusDALI(int masterIO, ref int slaveIO, ref System.Array status, ref System.Array statusBallastL1, ref System.Array statusBallastL2, ref short v_Address, ref short ind, ref short srv)
        {
        }

        public virtual void StatusGSM(int masterIO, ref int slaveIO, ref int flag, ref int flag2, ref int flag3, ref int signalLevel, ref short v_Address, ref short ind, ref short srv)
        {
        }

        public virtual void StatusOnOffDALI(int masterIO, ref int slaveIO, ref System.Array ballast, ref short v_Address, ref short ind, ref short srv)
        {
        }

        /// <summary>
        /// The array of values goes back unchanged, and no handler is raised.
        /// </summary>
        public virtual void ZoneEvent(short zone, ref System.Array value, ref short v_Address, ref short ind, ref short srv)
        {
        }

        /// <summary>
        /// The string variant of ZoneEvent is likewise ignored, and its ref values return as
        /// received.
        /// </summary>
        public virtual void ZoneEventSTR(short zone, ref string values, ref short v_Address, ref short ind, ref short srv)
        {
        }
    }
}
