namespace AxDrive_Xcomm {
    /// <summary>
    /// __XComm_CardDeleted
    /// </summary>
    public class __XComm_CardDeletedEvent {
    
        /// <summary>
        /// Construct a new __XComm_CardDeletedEvent.
        /// </summary>
        /// <param name="nCard">A 32-bit integer value.</param>
        /// <param name="tCard">A 32-bit integer value.</param>
        /// <param name="ind">A 16-bit integer value.</param>
        /// <param name="v_Address">A 16-bit integer value.</param>
        public __XComm_CardDeletedEvent(int nCard, int tCard, short ind, short v_Address) {
            this.nCard = nCard;
            this.tCard = tCard;
            // ind comes before v_Address in this constructor, as in MemoryDeleted and CardDelayed.
            // CardPasswordError, Autocut and Intrusion take them the other way round. Both are
            // short, so swapped arguments compile without any error.
            this.ind = ind;
            this.v_Address = v_Address;
        }
        
        /// <summary>
        /// Fields are public and writable, so any code holding a reference to this instance sees
        /// changes made through another reference.
        /// </summary>
        public int nCard;
        
        public int tCard;
        
        public short ind;
        
        public short v_Address;
    }
    
    /// <summary>
    /// __XComm_CardPasswordError
    /// </summary>
    public class __XComm_CardPasswordErrorEvent {
    
        /// <summary>
        /// Construct a new __XComm_CardPasswordErrorEvent.
        /// </summary>
        /// <param name="reader">A 16-bit integer value.</param>
        /// <param name="v_Address">A 16-bit integer value.</param>
        /// <param name="ind">A 16-bit integer value.</param>
        /// <param name="srv">A 16-bit integer value.</param>
        public __XComm_CardPasswordErrorEvent(short reader, short v_Address, short ind, short srv) {
            // Here v_Address precedes ind, the reverse of CardDeleted. All four parameters are
            // short, so the compiler will not catch arguments passed in the wrong position.
            this.reader = reader;
            this.v_Address = v_Address;
            this.ind = ind;
            // srv is the last argument in every event that has it, here and in the card, Autocut
            // and Intrusion events.
            this.srv = srv;
        }
        
        public short reader;
        
        public short v_Address;
        
        public short ind;
        
        public short srv;
    }
    
    /// <summary>
    /// __XComm_OutCardA
    /// </summary>
    public class __XComm_OutCardAEvent {
    
        /// <summary>
        /// Construct a new __XComm_OutCardAEvent.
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
        public __XComm_OutCardAEvent(int codeImp, int numCard, short level, string dataScad, string hourScad, short timeframes, int optValue1, int optvalue2, int v_Address, int ind, short srv) {
            // OutCardA, InCardB and OutCardB take the same eleven values with the same types and
            // order. Each class declares its own copy of that layout, so a change to one is not
            // carried over to the others.
            this.codeImp = codeImp;
            this.numCard = numCard;
            this.level = level;
            // dataScad and hourScad are stored exactly as given, with no parsing or null check. A
            // null argument leaves the field null.
            this.dataScad = dataScad;
            this.hourScad = hourScad;
            this.timeframes = timeframes;
            this.optValue1 = optValue1;
            // optvalue2 keeps a lowercase v, unlike optValue1. Code that names the field must use
            // exactly this spelling.
            this.optvalue2 = optvalue2;
            // v_Address and ind are 32-bit here, but CardDeleted, CardPasswordError,
            // MemoryDeleted, CardDelayed, Autocut and Intrusion carry them as 16-bit. Code that
            // copies these into a short needs an explicit cast. Without overflow checking, 40000
            // wraps to -25536 (40000 - 65536).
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
    /// __XComm_InCardB
    /// </summary>
    public class __XComm_InCardBEvent {
    
        /// <summary>
        /// Construct a new __XComm_InCardBEvent.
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
        public __XComm_InCardBEvent(int codeImp, int numCard, short level, string dataScad, string hourScad, short timeframes, int optValue1, int optvalue2, int v_Address, int ind, short srv) {
            // The parameter list matches OutCardA and OutCardB exactly. Two ints are followed by a
            // short, two strings, a short, four ints and a final short.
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
    /// __XComm_OutCardB
    /// </summary>
    public class __XComm_OutCardBEvent {
    
        /// <summary>
        /// Construct a new __XComm_OutCardBEvent.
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
        public __XComm_OutCardBEvent(int codeImp, int numCard, short level, string dataScad, string hourScad, short timeframes, int optValue1, int optvalue2, int v_Address, int ind, short srv) {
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
    /// __XComm_ReadCardB
    /// </summary>
    public class __XComm_ReadCardBEvent {
    
        /// <summary>
        /// Construct a new __XComm_ReadCardBEvent.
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
        public __XComm_ReadCardBEvent(int codeImp, int numCard, int cardError, short level, string dataScad, string hourScad, short timeframes, int optValue1, int optvalue2, int v_Address, int ind, short srv) {
            this.codeImp = codeImp;
            this.numCard = numCard;
            // cardError is the third argument, between numCard and level, so this constructor
            // takes one more int than OutCardA, InCardB and OutCardB. codeImp, numCard and
            // cardError are all int, so putting them in the wrong order still compiles.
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
    /// __XComm_ReadPassword
    /// </summary>
    public class __XComm_ReadPasswordEvent {
    
        /// <summary>
        /// Construct a new __XComm_ReadPasswordEvent.
        /// </summary>
        /// <param name="pass">A string value.</param>
        public __XComm_ReadPasswordEvent(string pass) {
            // pass is stored as given with no check, so a null argument leaves the field null.
            this.pass = pass;
        }
        
        public string pass;
    }
    
    /// <summary>
    /// __XComm_MemoryDeleted
    /// </summary>
    public class __XComm_MemoryDeletedEvent {
    
        /// <summary>
        /// Construct a new __XComm_MemoryDeletedEvent.
        /// </summary>
        /// <param name="nCard">A 32-bit integer value.</param>
        /// <param name="ind">A 16-bit integer value.</param>
        /// <param name="v_Address">A 16-bit integer value.</param>
        public __XComm_MemoryDeletedEvent(int nCard, short ind, short v_Address) {
            // nCard, then ind, then v_Address, with the same types as CardDelayed. This is
            // CardDeleted's layout without tCard.
            this.nCard = nCard;
            this.ind = ind;
            this.v_Address = v_Address;
        }
        
        public int nCard;
        
        public short ind;
        
        public short v_Address;
    }
    
    /// <summary>
    /// __XComm_CardDelayed
    /// </summary>
    public class __XComm_CardDelayedEvent {
    
        /// <summary>
        /// Construct a new __XComm_CardDelayedEvent.
        /// </summary>
        /// <param name="nCard">A 32-bit integer value.</param>
        /// <param name="ind">A 16-bit integer value.</param>
        /// <param name="v_Address">A 16-bit integer value.</param>
        public __XComm_CardDelayedEvent(int nCard, short ind, short v_Address) {
            this.nCard = nCard;
            this.ind = ind;
            this.v_Address = v_Address;
        }
        
        public int nCard;
        
        public short ind;
        
        public short v_Address;
    }
    
    /// <summary>
    /// __XComm_MailMessage
    /// </summary>
    public class __XComm_MailMessageEvent {
    
        /// <summary>
        /// Construct a new __XComm_MailMessageEvent.
        /// </summary>
        /// <param name="msg">A string value.</param>
        public __XComm_MailMessageEvent(string msg) {
            // msg is stored as given with no check, so a null argument leaves the field null.
            this.msg = msg;
        }
        
        public string msg;
    }
    
    /// <summary>
    /// __XComm_Autocut
    /// </summary>
    public class __XComm_AutocutEvent {
    
        /// <summary>
        /// Construct a new __XComm_AutocutEvent.
        /// </summary>
        /// <param name="status">A Boolean value.</param>
        /// <param name="data">A string value.</param>
        /// <param name="v_Address">A 16-bit integer value.</param>
        /// <param name="ind">A 16-bit integer value.</param>
        /// <param name="srv">A 16-bit integer value.</param>
        public __XComm_AutocutEvent(bool status, string data, short v_Address, short ind, short srv) {
            this.status = status;
            // Apart from data, which sits between status and v_Address, this constructor takes the
            // same values in the same order as Intrusion's.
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
    /// __XComm_Intrusion
    /// </summary>
    public class __XComm_IntrusionEvent {
    
        /// <summary>
        /// Construct a new __XComm_IntrusionEvent.
        /// </summary>
        /// <param name="status">A Boolean value.</param>
        /// <param name="v_Address">A 16-bit integer value.</param>
        /// <param name="ind">A 16-bit integer value.</param>
        /// <param name="srv">A 16-bit integer value.</param>
        public __XComm_IntrusionEvent(bool status, short v_Address, short ind, short srv) {
            // status, v_Address, ind, srv is the Autocut order without data. The three shorts can
            // be swapped without a compile error.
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
}
