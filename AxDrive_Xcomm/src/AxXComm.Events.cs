namespace AxDrive_Xcomm {
    /// <summary>
    /// __XComm_AdditionalData
    /// </summary>
    public class __XComm_AdditionalDataEvent {
    
        /// <summary>
        /// Construct a new __XComm_AdditionalDataEvent.
        /// </summary>
        /// <param name="code">A 32-bit integer value.</param>
        /// <param name="data1">A string value.</param>
        /// <param name="data2">A string value.</param>
        /// <param name="data3">A string value.</param>
        /// <param name="data4">A string value.</param>
        /// <param name="data5">A string value.</param>
        public __XComm_AdditionalDataEvent(int code, string data1, string data2, string data3, string data4, string data5) {
            this.code = code;
            this.data1 = data1;
            this.data2 = data2;
            this.data3 = data3;
            this.data4 = data4;
            this.data5 = data5;
        }
        
        public int code;
        
        public string data1;
        
        public string data2;
        
        public string data3;
        
        public string data4;
        
        public string data5;
    }
    
    /// <summary>
    /// __XComm_CardCodeIError
    /// </summary>
    public class __XComm_CardCodeIErrorEvent {
    
        /// <summary>
        /// Construct a new __XComm_CardCodeIErrorEvent.
        /// </summary>
        /// <param name="reader">A 16-bit integer value.</param>
        /// <param name="codeI">A 32-bit integer value.</param>
        /// <param name="v_Address">A 16-bit integer value.</param>
        /// <param name="ind">A 16-bit integer value.</param>
        /// <param name="srv">A 16-bit integer value.</param>
        public __XComm_CardCodeIErrorEvent(short reader, int codeI, short v_Address, short ind, short srv) {
            this.reader = reader;
            this.codeI = codeI;
            this.v_Address = v_Address;
            this.ind = ind;
            this.srv = srv;
        }
        
        public short reader;
        
        public int codeI;
        
        public short v_Address;
        
        public short ind;
        
        public short srv;
    }
    
    /// <summary>
    /// __XComm_CardInserted
    /// </summary>
    public class __XComm_CardInsertedEvent {
    
        /// <summary>
        /// Construct a new __XComm_CardInsertedEvent.
        /// </summary>
        /// <param name="numCard">A 32-bit integer value.</param>
        /// <param name="level">A 16-bit integer value.</param>
        /// <param name="data1">A 32-bit integer value.</param>
        /// <param name="data2">A 32-bit integer value.</param>
        /// <param name="xDate">A string value.</param>
        /// <param name="xHour">A string value.</param>
        public __XComm_CardInsertedEvent(int numCard, short level, int data1, int data2, string xDate, string xHour) {
            this.numCard = numCard;
            this.level = level;
            this.data1 = data1;
            this.data2 = data2;
            this.xDate = xDate;
            this.xHour = xHour;
        }
        
        public int numCard;
        
        public short level;
        
        public int data1;
        
        public int data2;
        
        public string xDate;
        
        public string xHour;
    }
    
    /// <summary>
    /// __XComm_CardReadError
    /// </summary>
    public class __XComm_CardReadErrorEvent {
    
        /// <summary>
        /// Construct a new __XComm_CardReadErrorEvent.
        /// </summary>
        /// <param name="reader">A 16-bit integer value.</param>
        /// <param name="v_Address">A 16-bit integer value.</param>
        /// <param name="ind">A 16-bit integer value.</param>
        /// <param name="srv">A 16-bit integer value.</param>
        public __XComm_CardReadErrorEvent(short reader, short v_Address, short ind, short srv) {
            this.reader = reader;
            this.v_Address = v_Address;
            this.ind = ind;
            this.srv = srv;
        }
        
        public short reader;
        
        public short v_Address;
        
        public short ind;
        
        public short srv;
    }
    
    /// <summary>
    /// __XComm_CardStored
    /// </summary>
    public class __XComm_CardStoredEvent {
    
        /// <summary>
        /// Construct a new __XComm_CardStoredEvent.
        /// </summary>
        /// <param name="nCard">A 32-bit integer value.</param>
        /// <param name="tCard">A 32-bit integer value.</param>
        /// <param name="ind">A 16-bit integer value.</param>
        /// <param name="v_Address">A 16-bit integer value.</param>
        public __XComm_CardStoredEvent(int nCard, int tCard, short ind, short v_Address) {
            this.nCard = nCard;
            this.tCard = tCard;
            this.ind = ind;
            this.v_Address = v_Address;
        }
        
        public int nCard;
        
        public int tCard;
        
        public short ind;
        
        public short v_Address;
    }
    
    /// <summary>
    /// __XComm_DeletedAllTransitions
    /// </summary>
    public class __XComm_DeletedAllTransitionsEvent {
    
        /// <summary>
        /// Construct a new __XComm_DeletedAllTransitionsEvent.
        /// </summary>
        /// <param name="v_Address">A 32-bit integer value.</param>
        /// <param name="ind">A 32-bit integer value.</param>
        public __XComm_DeletedAllTransitionsEvent(int v_Address, int ind) {
            this.v_Address = v_Address;
            this.ind = ind;
        }
        
        public int v_Address;
        
        public int ind;
    }
    
    /// <summary>
    /// __XComm_DisplayRead
    /// </summary>
    public class __XComm_DisplayReadEvent {
    
        /// <summary>
        /// Construct a new __XComm_DisplayReadEvent.
        /// </summary>
        /// <param name="index">A 16-bit integer value.</param>
        /// <param name="msg">A string value.</param>
        /// <param name="v_Address">A 16-bit integer value.</param>
        /// <param name="ind">A 16-bit integer value.</param>
        /// <param name="srv">A 16-bit integer value.</param>
        public __XComm_DisplayReadEvent(short index, string msg, short v_Address, short ind, short srv) {
            this.index = index;
            this.msg = msg;
            this.v_Address = v_Address;
            this.ind = ind;
            this.srv = srv;
        }
        
        public short index;
        
        public string msg;
        
        public short v_Address;
        
        public short ind;
        
        public short srv;
    }
    
    /// <summary>
    /// __XComm_DSPSwitchStatus
    /// </summary>
    public class __XComm_DSPSwitchStatusEvent {
    
        /// <summary>
        /// Construct a new __XComm_DSPSwitchStatusEvent.
        /// </summary>
        /// <param name="f1">A Boolean value.</param>
        /// <param name="f2">A Boolean value.</param>
        /// <param name="f3">A Boolean value.</param>
        /// <param name="f4">A Boolean value.</param>
        /// <param name="mode">A string value.</param>
        /// <param name="v_Address">A 16-bit integer value.</param>
        /// <param name="ind">A 16-bit integer value.</param>
        /// <param name="srv">A 16-bit integer value.</param>
        public __XComm_DSPSwitchStatusEvent(bool f1, bool f2, bool f3, bool f4, string mode, short v_Address, short ind, short srv) {
            this.f1 = f1;
            this.f2 = f2;
            this.f3 = f3;
            this.f4 = f4;
            this.mode = mode;
            this.v_Address = v_Address;
            this.ind = ind;
            this.srv = srv;
        }
        
        public bool f1;
        
        public bool f2;
        
        public bool f3;
        
        public bool f4;
        
        public string mode;
        
        public short v_Address;
        
        public short ind;
        
        public short srv;
    }
    
    /// <summary>
    /// __XComm_ElectronTerminate
    /// </summary>
    public class __XComm_ElectronTerminateEvent {
    
        /// <summary>
        /// Construct a new __XComm_ElectronTerminateEvent.
        /// </summary>
        /// <param name="nameDrive">A string value.</param>
        public __XComm_ElectronTerminateEvent(string nameDrive) {
            this.nameDrive = nameDrive;
        }
        
        public string nameDrive;
    }
    
    /// <summary>
    /// __XComm_FireEvent
    /// </summary>
    public class __XComm_FireEventEvent {
    
        /// <summary>
        /// Construct a new __XComm_FireEventEvent.
        /// </summary>
        /// <param name="code">A 32-bit integer value.</param>
        /// <param name="msg">A string value.</param>
        /// <param name="ind">A 16-bit integer value.</param>
        /// <param name="srv">A 16-bit integer value.</param>
        public __XComm_FireEventEvent(int code, string msg, short ind, short srv) {
            this.code = code;
            this.msg = msg;
            this.ind = ind;
            this.srv = srv;
        }
        
        public int code;
        
        public string msg;
        
        public short ind;
        
        public short srv;
    }
    
    /// <summary>
    /// __XComm_HPReadLogCard
    /// </summary>
    public class __XComm_HPReadLogCardEvent {
    
        /// <summary>
        /// Construct a new __XComm_HPReadLogCardEvent.
        /// </summary>
        /// <param name="master">A 16-bit integer value.</param>
        /// <param name="slave">A 16-bit integer value.</param>
        /// <param name="card">A 32-bit integer value.</param>
        /// <param name="data">A 32-bit integer value.</param>
        /// <param name="status">A 32-bit integer value.</param>
        /// <param name="xHour">A string value.</param>
        /// <param name="xDate">A string value.</param>
        /// <param name="endCard">A Boolean value.</param>
        /// <param name="v_Address">A 32-bit integer value.</param>
        /// <param name="ind">A 32-bit integer value.</param>
        /// <param name="srv">A 16-bit integer value.</param>
        public __XComm_HPReadLogCardEvent(short master, short slave, int card, int data, int status, string xHour, string xDate, bool endCard, int v_Address, int ind, short srv) {
            this.master = master;
            this.slave = slave;
            this.card = card;
            this.data = data;
            this.status = status;
            this.xHour = xHour;
            this.xDate = xDate;
            this.endCard = endCard;
            this.v_Address = v_Address;
            this.ind = ind;
            this.srv = srv;
        }
        
        public short master;
        
        public short slave;
        
        public int card;
        
        public int data;
        
        public int status;
        
        public string xHour;
        
        public string xDate;
        
        public bool endCard;
        
        public int v_Address;
        
        public int ind;
        
        public short srv;
    }
    
    /// <summary>
    /// __XComm_HPStatus
    /// </summary>
    public class __XComm_HPStatusEvent {
    
        /// <summary>
        /// Construct a new __XComm_HPStatusEvent.
        /// </summary>
        /// <param name="data">An array value.</param>
        public __XComm_HPStatusEvent(System.Array data) {
            this.data = data;
        }
        
        public System.Array data;
    }
    
    /// <summary>
    /// __XComm_HPStatusAuxTermoReg
    /// </summary>
    public class __XComm_HPStatusAuxTermoRegEvent {
    
        /// <summary>
        /// Construct a new __XComm_HPStatusAuxTermoRegEvent.
        /// </summary>
        /// <param name="master">A 32-bit integer value.</param>
        /// <param name="slave">A 32-bit integer value.</param>
        /// <param name="data">A string value.</param>
        /// <param name="v_Address">A 16-bit integer value.</param>
        /// <param name="ind">A 16-bit integer value.</param>
        /// <param name="srv">A 16-bit integer value.</param>
        public __XComm_HPStatusAuxTermoRegEvent(int master, int slave, string data, short v_Address, short ind, short srv) {
            this.master = master;
            this.slave = slave;
            this.data = data;
            this.v_Address = v_Address;
            this.ind = ind;
            this.srv = srv;
        }
        
        public int master;
        
        public int slave;
        
        public string data;
        
        public short v_Address;
        
        public short ind;
        
        public short srv;
    }
    
    /// <summary>
    /// __XComm_HPStatusFull
    /// </summary>
    public class __XComm_HPStatusFullEvent {
    
        /// <summary>
        /// Construct a new __XComm_HPStatusFullEvent.
        /// </summary>
        /// <param name="data">An array value.</param>
        /// <param name="v_Address">A 16-bit integer value.</param>
        /// <param name="ind">A 16-bit integer value.</param>
        /// <param name="srv">A 16-bit integer value.</param>
        public __XComm_HPStatusFullEvent(System.Array data, short v_Address, short ind, short srv) {
            this.data = data;
            this.v_Address = v_Address;
            this.ind = ind;
            this.srv = srv;
        }
        
        public System.Array data;
        
        public short v_Address;
        
        public short ind;
        
        public short srv;
    }
    
    /// <summary>
    /// __XComm_InCardA
    /// </summary>
    public class __XComm_InCardAEvent {
    
        /// <summary>
        /// Construct a new __XComm_InCardAEvent.
        /// </summary>
        /// <param name="codeImp">A 32-bit integer value.</param>
        /// <param name="numCard">A 32-bit integer value.</param>
        /// <param name="level">A 16-bit integer value.</param>
        /// <param name="dataScad">A string value.</param>
        /// <param name="hourScad">A string value.</param>
        /// <param name="timeframes">A 16-bit integer value.</param>
        /// <param name="optValue1">A 32-bit integer value.</param>
        /// <param name="optvalue2">A 32-bit integer value.</param>
        /// <param name="v_Address">A 32-bit integer value.</param>
        /// <param name="ind">A 32-bit integer value.</param>
        /// <param name="srv">A 16-bit integer value.</param>
        public __XComm_InCardAEvent(int codeImp, int numCard, short level, string dataScad, string hourScad, short timeframes, int optValue1, int optvalue2, int v_Address, int ind, short srv) {
            this.codeImp = codeImp;
            this.numCard = numCard;
            this.level = level;
            this.dataScad = dataScad;
            this.hourScad = hourScad;
            this.timeframes = timeframes;
            this.optValue1 = optValue1;
            this.optvalue2 = optvalue2;
            this.v_Address = v_Address;
            this.ind = ind;
            this.srv = srv;
        }
        
        public int codeImp;
        
        public int numCard;
        
        public short level;
        
        public string dataScad;
        
        public string hourScad;
        
        public short timeframes;
        
        public int optValue1;
        
        public int optvalue2;
        
        public int v_Address;
        
        public int ind;
        
        public short srv;
    }
    
    /// <summary>
    /// __XComm_IRcode
    /// </summary>
    public class __XComm_IRcodeEvent {
    
        /// <summary>
        /// Construct a new __XComm_IRcodeEvent.
        /// </summary>
        /// <param name="iR_Type">A 32-bit integer value.</param>
        /// <param name="codeA">A 32-bit integer value.</param>
        /// <param name="codeB">A 32-bit integer value.</param>
        /// <param name="codeC">A 32-bit integer value.</param>
        /// <param name="codeD">A 32-bit integer value.</param>
        /// <param name="ind">A 16-bit integer value.</param>
        /// <param name="srv">A 16-bit integer value.</param>
        public __XComm_IRcodeEvent(int iR_Type, int codeA, int codeB, int codeC, int codeD, short ind, short srv) {
            this.iR_Type = iR_Type;
            this.codeA = codeA;
            this.codeB = codeB;
            this.codeC = codeC;
            this.codeD = codeD;
            this.ind = ind;
            this.srv = srv;
        }
        
        public int iR_Type;
        
        public int codeA;
        
        public int codeB;
        
        public int codeC;
        
        public int codeD;
        
        public short ind;
        
        public short srv;
    }
    
    /// <summary>
    /// __XComm_MemoryStored
    /// </summary>
    public class __XComm_MemoryStoredEvent {
    
        /// <summary>
        /// Construct a new __XComm_MemoryStoredEvent.
        /// </summary>
        /// <param name="nCard">A 32-bit integer value.</param>
        /// <param name="ind">A 16-bit integer value.</param>
        /// <param name="v_Address">A 16-bit integer value.</param>
        public __XComm_MemoryStoredEvent(int nCard, short ind, short v_Address) {
            this.nCard = nCard;
            this.ind = ind;
            this.v_Address = v_Address;
        }
        
        public int nCard;
        
        public short ind;
        
        public short v_Address;
    }
    
    /// <summary>
    /// __XComm_PlayerMsg
    /// </summary>
    public class __XComm_PlayerMsgEvent {
    
        /// <summary>
        /// Construct a new __XComm_PlayerMsgEvent.
        /// </summary>
        /// <param name="id_Player">A 16-bit integer value.</param>
        /// <param name="codeMsg">A 16-bit integer value.</param>
        /// <param name="msg">A string value.</param>
        /// <param name="srv">A 16-bit integer value.</param>
        public __XComm_PlayerMsgEvent(short id_Player, short codeMsg, string msg, short srv) {
            this.id_Player = id_Player;
            this.codeMsg = codeMsg;
            this.msg = msg;
            this.srv = srv;
        }
        
        public short id_Player;
        
        public short codeMsg;
        
        public string msg;
        
        public short srv;
    }
    
    /// <summary>
    /// __XComm_ReadAIRQuality
    /// </summary>
    public class __XComm_ReadAIRQualityEvent {
    
        /// <summary>
        /// Construct a new __XComm_ReadAIRQualityEvent.
        /// </summary>
        /// <param name="value">A 32-bit integer value.</param>
        /// <param name="alarm">A Boolean value.</param>
        /// <param name="faultSensor">A Boolean value.</param>
        /// <param name="v_Address">A 16-bit integer value.</param>
        /// <param name="ind">A 16-bit integer value.</param>
        /// <param name="srv">A 16-bit integer value.</param>
        public __XComm_ReadAIRQualityEvent(int value, bool alarm, bool faultSensor, short v_Address, short ind, short srv) {
            this.value = value;
            this.alarm = alarm;
            this.faultSensor = faultSensor;
            this.v_Address = v_Address;
            this.ind = ind;
            this.srv = srv;
        }
        
        public int value;
        
        public bool alarm;
        
        public bool faultSensor;
        
        public short v_Address;
        
        public short ind;
        
        public short srv;
    }
    
    /// <summary>
    /// __XComm_ReadBarCode
    /// </summary>
    public class __XComm_ReadBarCodeEvent {
    
        /// <summary>
        /// Construct a new __XComm_ReadBarCodeEvent.
        /// </summary>
        /// <param name="nCard">A string value.</param>
        /// <param name="ind">A 16-bit integer value.</param>
        /// <param name="v_Address">A 16-bit integer value.</param>
        /// <param name="srv">A 16-bit integer value.</param>
        public __XComm_ReadBarCodeEvent(string nCard, short ind, short v_Address, short srv) {
            this.nCard = nCard;
            this.ind = ind;
            this.v_Address = v_Address;
            this.srv = srv;
        }
        
        public string nCard;
        
        public short ind;
        
        public short v_Address;
        
        public short srv;
    }
    
    /// <summary>
    /// __XComm_ReadCard
    /// </summary>
    public class __XComm_ReadCardEvent {
    
        /// <summary>
        /// Construct a new __XComm_ReadCardEvent.
        /// </summary>
        /// <param name="nCard">A 32-bit integer value.</param>
        /// <param name="ind">A 16-bit integer value.</param>
        /// <param name="v_Address">A 16-bit integer value.</param>
        /// <param name="endCard">A Boolean value.</param>
        public __XComm_ReadCardEvent(int nCard, short ind, short v_Address, bool endCard) {
            this.nCard = nCard;
            this.ind = ind;
            this.v_Address = v_Address;
            this.endCard = endCard;
        }
        
        public int nCard;
        
        public short ind;
        
        public short v_Address;
        
        public bool endCard;
    }
    
    /// <summary>
    /// __XComm_ReadCardRecorder
    /// </summary>
    public class __XComm_ReadCardRecorderEvent {
    
        /// <summary>
        /// Construct a new __XComm_ReadCardRecorderEvent.
        /// </summary>
        /// <param name="codeImp">A 32-bit integer value.</param>
        /// <param name="cardNum">A 32-bit integer value.</param>
        /// <param name="level">A 16-bit integer value.</param>
        /// <param name="dateScad">A string value.</param>
        /// <param name="hourScad">A string value.</param>
        public __XComm_ReadCardRecorderEvent(int codeImp, int cardNum, short level, string dateScad, string hourScad) {
            this.codeImp = codeImp;
            this.cardNum = cardNum;
            this.level = level;
            this.dateScad = dateScad;
            this.hourScad = hourScad;
        }
        
        public int codeImp;
        
        public int cardNum;
        
        public short level;
        
        public string dateScad;
        
        public string hourScad;
    }
    
    /// <summary>
    /// __XComm_ReadCardA
    /// </summary>
    public class __XComm_ReadCardAEvent {
    
        /// <summary>
        /// Construct a new __XComm_ReadCardAEvent.
        /// </summary>
        /// <param name="codeImp">A 32-bit integer value.</param>
        /// <param name="numCard">A 32-bit integer value.</param>
        /// <param name="cardError">A 32-bit integer value.</param>
        /// <param name="level">A 16-bit integer value.</param>
        /// <param name="dataScad">A string value.</param>
        /// <param name="hourScad">A string value.</param>
        /// <param name="timeframes">A 16-bit integer value.</param>
        /// <param name="optValue1">A 32-bit integer value.</param>
        /// <param name="optvalue2">A 32-bit integer value.</param>
        /// <param name="v_Address">A 32-bit integer value.</param>
        /// <param name="ind">A 32-bit integer value.</param>
        /// <param name="srv">A 16-bit integer value.</param>
        public __XComm_ReadCardAEvent(int codeImp, int numCard, int cardError, short level, string dataScad, string hourScad, short timeframes, int optValue1, int optvalue2, int v_Address, int ind, short srv) {
            this.codeImp = codeImp;
            this.numCard = numCard;
            this.cardError = cardError;
            this.level = level;
            this.dataScad = dataScad;
            this.hourScad = hourScad;
            this.timeframes = timeframes;
            this.optValue1 = optValue1;
            this.optvalue2 = optvalue2;
            this.v_Address = v_Address;
            this.ind = ind;
            this.srv = srv;
        }
        
        public int codeImp;
        
        public int numCard;
        
        public int cardError;
        
        public short level;
        
        public string dataScad;
        
        public string hourScad;
        
        public short timeframes;
        
        public int optValue1;
        
        public int optvalue2;
        
        public int v_Address;
        
        public int ind;
        
        public short srv;
    }
    
    /// <summary>
    /// __XComm_ReadCardTV
    /// </summary>
    public class __XComm_ReadCardTVEvent {
    
        /// <summary>
        /// Construct a new __XComm_ReadCardTVEvent.
        /// </summary>
        /// <param name="codeTag">A double-precision floating-point value.</param>
        /// <param name="ind">A 16-bit integer value.</param>
        /// <param name="srv">A 16-bit integer value.</param>
        public __XComm_ReadCardTVEvent(double codeTag, short ind, short srv) {
            this.codeTag = codeTag;
            this.ind = ind;
            this.srv = srv;
        }
        
        public double codeTag;
        
        public short ind;
        
        public short srv;
    }
    
    /// <summary>
    /// __XComm_ReadDimmer
    /// </summary>
    public class __XComm_ReadDimmerEvent {
    
        /// <summary>
        /// Construct a new __XComm_ReadDimmerEvent.
        /// </summary>
        /// <param name="register">A 16-bit integer value.</param>
        /// <param name="value">A 16-bit integer value.</param>
        /// <param name="ind">A 16-bit integer value.</param>
        /// <param name="v_Address">A 16-bit integer value.</param>
        /// <param name="srv">A 16-bit integer value.</param>
        public __XComm_ReadDimmerEvent(short register, short value, short ind, short v_Address, short srv) {
            this.register = register;
            this.value = value;
            this.ind = ind;
            this.v_Address = v_Address;
            this.srv = srv;
        }
        
        public short register;
        
        public short value;
        
        public short ind;
        
        public short v_Address;
        
        public short srv;
    }
    
    /// <summary>
    /// __XComm_ReadLogCard
    /// </summary>
    public class __XComm_ReadLogCardEvent {
    
        /// <summary>
        /// Construct a new __XComm_ReadLogCardEvent.
        /// </summary>
        /// <param name="card">A 32-bit integer value.</param>
        /// <param name="status">A 32-bit integer value.</param>
        /// <param name="xHour">A string value.</param>
        /// <param name="xDate">A string value.</param>
        /// <param name="endCard">A Boolean value.</param>
        /// <param name="v_Address">A 32-bit integer value.</param>
        /// <param name="ind">A 32-bit integer value.</param>
        /// <param name="srv">A 16-bit integer value.</param>
        public __XComm_ReadLogCardEvent(int card, int status, string xHour, string xDate, bool endCard, int v_Address, int ind, short srv) {
            this.card = card;
            this.status = status;
            this.xHour = xHour;
            this.xDate = xDate;
            this.endCard = endCard;
            this.v_Address = v_Address;
            this.ind = ind;
            this.srv = srv;
        }
        
        public int card;
        
        public int status;
        
        public string xHour;
        
        public string xDate;
        
        public bool endCard;
        
        public int v_Address;
        
        public int ind;
        
        public short srv;
    }
    
    /// <summary>
    /// __XComm_ReadLogCassaforte
    /// </summary>
    public class __XComm_ReadLogCassaforteEvent {
    
        /// <summary>
        /// Construct a new __XComm_ReadLogCassaforteEvent.
        /// </summary>
        /// <param name="code">A 32-bit integer value.</param>
        /// <param name="logCode">A string value.</param>
        /// <param name="log">A string value.</param>
        /// <param name="xHour">A string value.</param>
        /// <param name="xDate">A string value.</param>
        /// <param name="endLog">A Boolean value.</param>
        /// <param name="v_Address">A 16-bit integer value.</param>
        /// <param name="ind">A 16-bit integer value.</param>
        /// <param name="srv">A 16-bit integer value.</param>
        public __XComm_ReadLogCassaforteEvent(int code, string logCode, string log, string xHour, string xDate, bool endLog, short v_Address, short ind, short srv) {
            this.code = code;
            this.logCode = logCode;
            this.log = log;
            this.xHour = xHour;
            this.xDate = xDate;
            this.endLog = endLog;
            this.v_Address = v_Address;
            this.ind = ind;
            this.srv = srv;
        }
        
        public int code;
        
        public string logCode;
        
        public string log;
        
        public string xHour;
        
        public string xDate;
        
        public bool endLog;
        
        public short v_Address;
        
        public short ind;
        
        public short srv;
    }
    
    /// <summary>
    /// __XComm_ReadNumTransitions
    /// </summary>
    public class __XComm_ReadNumTransitionsEvent {
    
        /// <summary>
        /// Construct a new __XComm_ReadNumTransitionsEvent.
        /// </summary>
        /// <param name="numTrans">A 32-bit integer value.</param>
        /// <param name="v_Address">A 32-bit integer value.</param>
        /// <param name="ind">A 32-bit integer value.</param>
        public __XComm_ReadNumTransitionsEvent(int numTrans, int v_Address, int ind) {
            this.numTrans = numTrans;
            this.v_Address = v_Address;
            this.ind = ind;
        }
        
        public int numTrans;
        
        public int v_Address;
        
        public int ind;
    }
    
    /// <summary>
    /// __XComm_ReadSMS
    /// </summary>
    public class __XComm_ReadSMSEvent {
    
        /// <summary>
        /// Construct a new __XComm_ReadSMSEvent.
        /// </summary>
        /// <param name="phoneNumber">A string value.</param>
        /// <param name="msg">A string value.</param>
        public __XComm_ReadSMSEvent(string phoneNumber, string msg) {
            this.phoneNumber = phoneNumber;
            this.msg = msg;
        }
        
        public string phoneNumber;
        
        public string msg;
    }
    
    /// <summary>
    /// __XComm_ReadSocket
    /// </summary>
    public class __XComm_ReadSocketEvent {
    
        /// <summary>
        /// Construct a new __XComm_ReadSocketEvent.
        /// </summary>
        /// <param name="iP">A string value.</param>
        /// <param name="port">A 32-bit integer value.</param>
        /// <param name="msg">A string value.</param>
        public __XComm_ReadSocketEvent(string iP, int port, string msg) {
            this.iP = iP;
            this.port = port;
            this.msg = msg;
        }
        
        public string iP;
        
        public int port;
        
        public string msg;
    }
    
    /// <summary>
    /// __XComm_RemoteCardDelayed
    /// </summary>
    public class __XComm_RemoteCardDelayedEvent {
    
        /// <summary>
        /// Construct a new __XComm_RemoteCardDelayedEvent.
        /// </summary>
        /// <param name="nCard">A 32-bit integer value.</param>
        /// <param name="ind">A 16-bit integer value.</param>
        /// <param name="v_Address">A 16-bit integer value.</param>
        /// <param name="remoteIP">An object value.</param>
        public __XComm_RemoteCardDelayedEvent(int nCard, short ind, short v_Address, object remoteIP) {
            this.nCard = nCard;
            this.ind = ind;
            this.v_Address = v_Address;
            this.remoteIP = remoteIP;
        }
        
        public int nCard;
        
        public short ind;
        
        public short v_Address;
        
        public object remoteIP;
    }
    
    /// <summary>
    /// __XComm_RemovedCardTV
    /// </summary>
    public class __XComm_RemovedCardTVEvent {
    
        /// <summary>
        /// Construct a new __XComm_RemovedCardTVEvent.
        /// </summary>
        /// <param name="ind">A 16-bit integer value.</param>
        /// <param name="srv">A 16-bit integer value.</param>
        public __XComm_RemovedCardTVEvent(short ind, short srv) {
            this.ind = ind;
            this.srv = srv;
        }
        
        public short ind;
        
        public short srv;
    }
    
    /// <summary>
    /// __XComm_ResetButtonDSP
    /// </summary>
    public class __XComm_ResetButtonDSPEvent {
    
        /// <summary>
        /// Construct a new __XComm_ResetButtonDSPEvent.
        /// </summary>
        /// <param name="v_Address">A 16-bit integer value.</param>
        /// <param name="ind">A 16-bit integer value.</param>
        /// <param name="srv">A 16-bit integer value.</param>
        public __XComm_ResetButtonDSPEvent(short v_Address, short ind, short srv) {
            this.v_Address = v_Address;
            this.ind = ind;
            this.srv = srv;
        }
        
        public short v_Address;
        
        public short ind;
        
        public short srv;
    }
    
    /// <summary>
    /// __XComm_SMSCommandLevel2
    /// </summary>
    public class __XComm_SMSCommandLevel2Event {
    
        /// <summary>
        /// Construct a new __XComm_SMSCommandLevel2Event.
        /// </summary>
        /// <param name="phoneNumber">A string value.</param>
        /// <param name="msg">A string value.</param>
        public __XComm_SMSCommandLevel2Event(string phoneNumber, string msg) {
            this.phoneNumber = phoneNumber;
            this.msg = msg;
        }
        
        public string phoneNumber;
        
        public string msg;
    }
    
    /// <summary>
    /// __XComm_SMSCommandLevel3
    /// </summary>
    public class __XComm_SMSCommandLevel3Event {
    
        /// <summary>
        /// Construct a new __XComm_SMSCommandLevel3Event.
        /// </summary>
        /// <param name="phoneNumber">A string value.</param>
        /// <param name="msg">A string value.</param>
        public __XComm_SMSCommandLevel3Event(string phoneNumber, string msg) {
            this.phoneNumber = phoneNumber;
            this.msg = msg;
        }
        
        public string phoneNumber;
        
        public string msg;
    }
    
    /// <summary>
    /// __XComm_SOSalarm
    /// </summary>
    public class __XComm_SOSalarmEvent {
    
        /// <summary>
        /// Construct a new __XComm_SOSalarmEvent.
        /// </summary>
        /// <param name="status">A Boolean value.</param>
        /// <param name="v_Address">A 16-bit integer value.</param>
        /// <param name="ind">A 16-bit integer value.</param>
        /// <param name="srv">A 16-bit integer value.</param>
        public __XComm_SOSalarmEvent(bool status, short v_Address, short ind, short srv) {
            this.status = status;
            this.v_Address = v_Address;
            this.ind = ind;
            this.srv = srv;
        }
        
        public bool status;
        
        public short v_Address;
        
        public short ind;
        
        public short srv;
    }
    
    /// <summary>
    /// __XComm_StatusAux
    /// </summary>
    public class __XComm_StatusAuxEvent {
    
        /// <summary>
        /// Construct a new __XComm_StatusAuxEvent.
        /// </summary>
        /// <param name="data">A string value.</param>
        /// <param name="v_Address">A 16-bit integer value.</param>
        /// <param name="ind">A 16-bit integer value.</param>
        /// <param name="srv">A 16-bit integer value.</param>
        public __XComm_StatusAuxEvent(string data, short v_Address, short ind, short srv) {
            this.data = data;
            this.v_Address = v_Address;
            this.ind = ind;
            this.srv = srv;
        }
        
        public string data;
        
        public short v_Address;
        
        public short ind;
        
        public short srv;
    }
    
    /// <summary>
    /// __XComm_SubWatchdogHotel
    /// </summary>
    public class __XComm_SubWatchdogHotelEvent {
    
        /// <summary>
        /// Construct a new __XComm_SubWatchdogHotelEvent.
        /// </summary>
        /// <param name="data">A string value.</param>
        /// <param name="v_Address">A 16-bit integer value.</param>
        /// <param name="ind">A 16-bit integer value.</param>
        /// <param name="srv">A 16-bit integer value.</param>
        public __XComm_SubWatchdogHotelEvent(string data, short v_Address, short ind, short srv) {
            this.data = data;
            this.v_Address = v_Address;
            this.ind = ind;
            this.srv = srv;
        }
        
        public string data;
        
        public short v_Address;
        
        public short ind;
        
        public short srv;
    }
    
    /// <summary>
    /// __XComm_VideoMotionAlarm
    /// </summary>
    public class __XComm_VideoMotionAlarmEvent {
    
        /// <summary>
        /// Construct a new __XComm_VideoMotionAlarmEvent.
        /// </summary>
        /// <param name="hostIP">A string value.</param>
        /// <param name="hostname">A string value.</param>
        /// <param name="srv">A 16-bit integer value.</param>
        public __XComm_VideoMotionAlarmEvent(string hostIP, string hostname, short srv) {
            this.hostIP = hostIP;
            this.hostname = hostname;
            this.srv = srv;
        }
        
        public string hostIP;
        
        public string hostname;
        
        public short srv;
    }
    
    /// <summary>
    /// __XComm_Watchdog
    /// </summary>
    public class __XComm_WatchdogEvent {
    
        /// <summary>
        /// Construct a new __XComm_WatchdogEvent.
        /// </summary>
        /// <param name="status">A Boolean value.</param>
        /// <param name="data">A string value.</param>
        /// <param name="v_Address">A 16-bit integer value.</param>
        /// <param name="ind">A 16-bit integer value.</param>
        /// <param name="srv">A 16-bit integer value.</param>
        public __XComm_WatchdogEvent(bool status, string data, short v_Address, short ind, short srv) {
            this.status = status;
            this.data = data;
            this.v_Address = v_Address;
            this.ind = ind;
            this.srv = srv;
        }
        
        public bool status;
        
        public string data;
        
        public short v_Address;
        
        public short ind;
        
        public short srv;
    }
    
    /// <summary>
    /// __XComm_XCSmsStatus
    /// </summary>
    public class __XComm_XCSmsStatusEvent {
    
        /// <summary>
        /// Construct a new __XComm_XCSmsStatusEvent.
        /// </summary>
        /// <param name="phoneNumber">A string value.</param>
        /// <param name="nodeAddress">A 32-bit integer value.</param>
        /// <param name="msg">A string value.</param>
        public __XComm_XCSmsStatusEvent(string phoneNumber, int nodeAddress, string msg) {
            this.phoneNumber = phoneNumber;
            this.nodeAddress = nodeAddress;
            this.msg = msg;
        }
        
        public string phoneNumber;
        
        public int nodeAddress;
        
        public string msg;
    }
    
    /// <summary>
    /// __XComm_XCommFault
    /// </summary>
    public class __XComm_XCommFaultEvent {
    
        /// <summary>
        /// Construct a new __XComm_XCommFaultEvent.
        /// </summary>
        /// <param name="msg">A string value.</param>
        public __XComm_XCommFaultEvent(string msg) {
            this.msg = msg;
        }
        
        public string msg;
    }
    
    /// <summary>
    /// __XComm_XCommRX
    /// </summary>
    public class __XComm_XCommRXEvent {
    
        /// <summary>
        /// Construct a new __XComm_XCommRXEvent.
        /// </summary>
        /// <param name="msg">A string value.</param>
        /// <param name="code">A 32-bit integer value.</param>
        /// <param name="xSCode">A 32-bit integer value.</param>
        public __XComm_XCommRXEvent(string msg, int code, int xSCode) {
            this.msg = msg;
            this.code = code;
            this.xSCode = xSCode;
        }
        
        public string msg;
        
        public int code;
        
        public int xSCode;
    }
    
    public delegate void __XComm_AdditionalDataEventHandler(object sender, __XComm_AdditionalDataEvent e);
    
    public delegate void __XComm_AutocutEventHandler(object sender, __XComm_AutocutEvent e);
    
    public delegate void __XComm_CardCodeIErrorEventHandler(object sender, __XComm_CardCodeIErrorEvent e);
    
    public delegate void __XComm_CardDeletedEventHandler(object sender, __XComm_CardDeletedEvent e);
    
    public delegate void __XComm_CardDelayedEventHandler(object sender, __XComm_CardDelayedEvent e);
    
    public delegate void __XComm_CardInsertedEventHandler(object sender, __XComm_CardInsertedEvent e);
    
    public delegate void __XComm_CardPasswordErrorEventHandler(object sender, __XComm_CardPasswordErrorEvent e);
    
    public delegate void __XComm_CardReadErrorEventHandler(object sender, __XComm_CardReadErrorEvent e);
    
    public delegate void __XComm_CardStoredEventHandler(object sender, __XComm_CardStoredEvent e);
    
    public delegate void __XComm_DeletedAllTransitionsEventHandler(object sender, __XComm_DeletedAllTransitionsEvent e);
    
    public delegate void __XComm_DisplayReadEventHandler(object sender, __XComm_DisplayReadEvent e);
    
    public delegate void __XComm_DSPSwitchStatusEventHandler(object sender, __XComm_DSPSwitchStatusEvent e);
    
    public delegate void __XComm_ElectronTerminateEventHandler(object sender, __XComm_ElectronTerminateEvent e);
    
    public delegate void __XComm_FireEventEventHandler(object sender, __XComm_FireEventEvent e);
    
    public delegate void __XComm_HPReadLogCardEventHandler(object sender, __XComm_HPReadLogCardEvent e);
    
    public delegate void __XComm_HPStatusEventHandler(object sender, __XComm_HPStatusEvent e);
    
    public delegate void __XComm_HPStatusAuxTermoRegEventHandler(object sender, __XComm_HPStatusAuxTermoRegEvent e);
    
    public delegate void __XComm_HPStatusFullEventHandler(object sender, __XComm_HPStatusFullEvent e);
    
    public delegate void __XComm_InCardAEventHandler(object sender, __XComm_InCardAEvent e);
    
    public delegate void __XComm_InCardBEventHandler(object sender, __XComm_InCardBEvent e);
    
    public delegate void __XComm_IntrusionEventHandler(object sender, __XComm_IntrusionEvent e);
    
    public delegate void __XComm_IRcodeEventHandler(object sender, __XComm_IRcodeEvent e);
    
    public delegate void __XComm_MailMessageEventHandler(object sender, __XComm_MailMessageEvent e);
    
    public delegate void __XComm_MemoryDeletedEventHandler(object sender, __XComm_MemoryDeletedEvent e);
    
    public delegate void __XComm_MemoryStoredEventHandler(object sender, __XComm_MemoryStoredEvent e);
    
    public delegate void __XComm_OutCardAEventHandler(object sender, __XComm_OutCardAEvent e);
    
    public delegate void __XComm_OutCardBEventHandler(object sender, __XComm_OutCardBEvent e);
    
    public delegate void __XComm_PlayerMsgEventHandler(object sender, __XComm_PlayerMsgEvent e);
    
    public delegate void __XComm_ReadAIRQualityEventHandler(object sender, __XComm_ReadAIRQualityEvent e);
    
    public delegate void __XComm_ReadBarCodeEventHandler(object sender, __XComm_ReadBarCodeEvent e);
    
    public delegate void __XComm_ReadCardEventHandler(object sender, __XComm_ReadCardEvent e);
    
    public delegate void __XComm_ReadCardRecorderEventHandler(object sender, __XComm_ReadCardRecorderEvent e);
    
    public delegate void __XComm_ReadCardAEventHandler(object sender, __XComm_ReadCardAEvent e);
    
    public delegate void __XComm_ReadCardBEventHandler(object sender, __XComm_ReadCardBEvent e);
    
    public delegate void __XComm_ReadCardTVEventHandler(object sender, __XComm_ReadCardTVEvent e);
    
    public delegate void __XComm_ReadDimmerEventHandler(object sender, __XComm_ReadDimmerEvent e);
    
    public delegate void __XComm_ReadLogCardEventHandler(object sender, __XComm_ReadLogCardEvent e);
    
    public delegate void __XComm_ReadLogCassaforteEventHandler(object sender, __XComm_ReadLogCassaforteEvent e);
    
    public delegate void __XComm_ReadNumTransitionsEventHandler(object sender, __XComm_ReadNumTransitionsEvent e);
    
    public delegate void __XComm_ReadPasswordEventHandler(object sender, __XComm_ReadPasswordEvent e);
    
    public delegate void __XComm_ReadSMSEventHandler(object sender, __XComm_ReadSMSEvent e);
    
    public delegate void __XComm_ReadSocketEventHandler(object sender, __XComm_ReadSocketEvent e);
    
    public delegate void __XComm_RemoteCardDelayedEventHandler(object sender, __XComm_RemoteCardDelayedEvent e);
    
    public delegate void __XComm_RemovedCardTVEventHandler(object sender, __XComm_RemovedCardTVEvent e);
    
    public delegate void __XComm_ResetButtonDSPEventHandler(object sender, __XComm_ResetButtonDSPEvent e);
    
    public delegate void __XComm_SMSCommandLevel2EventHandler(object sender, __XComm_SMSCommandLevel2Event e);
    
    public delegate void __XComm_SMSCommandLevel3EventHandler(object sender, __XComm_SMSCommandLevel3Event e);
    
    public delegate void __XComm_SOSalarmEventHandler(object sender, __XComm_SOSalarmEvent e);
    
    public delegate void __XComm_StatusAuxEventHandler(object sender, __XComm_StatusAuxEvent e);
    
    public delegate void __XComm_SubWatchdogHotelEventHandler(object sender, __XComm_SubWatchdogHotelEvent e);
    
    public delegate void __XComm_VideoMotionAlarmEventHandler(object sender, __XComm_VideoMotionAlarmEvent e);
    
    public delegate void __XComm_WatchdogEventHandler(object sender, __XComm_WatchdogEvent e);
    
    public delegate void __XComm_XCSmsStatusEventHandler(object sender, __XComm_XCSmsStatusEvent e);
    
    public delegate void __XComm_XCommFaultEventHandler(object sender, __XComm_XCommFaultEvent e);
    
    public delegate void __XComm_XCommRXEventHandler(object sender, __XComm_XCommRXEvent e);
}
