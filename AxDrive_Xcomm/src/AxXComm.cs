/*
 * Lets Windows Forms code call a COM control through ordinary .NET methods, a property and events.
 * AxHost creates the control from the class id passed to the base constructor. AttachInterfaces
 * then casts the control to _XComm and stores it in ocx. CreateSink connects an
 * AxXCommEventMulticaster to the control's event source, and the internal RaiseOn methods hand
 * each event to this class's subscribers. Every public accessor and public method checks ocx
 * first. Many calls come in pairs: a long overload forwards every argument directly, while a short
 * one fills trailing arguments with fixed defaults, invokes the same member by reflection and
 * copies changed by-ref values back to the caller.
 */
namespace AxDrive_Xcomm {
  
  
  /// <summary>
  /// This class contains the Windows Forms wrapper for the ActiveX control
  /// 'Drive_Xcomm.XComm'. The Windows Form designer can place instances of this
  /// class on forms.  This class can be used as a substitute for the original
  /// control, Drive_Xcomm.XComm.
  /// </summary>
  [System.ComponentModel.DesignTimeVisibleAttribute(true), System.ComponentModel.DefaultEvent("XCommRX"), System.Windows.Forms.AxHost.ClsidAttribute("{b8edd10d-33cc-4d15-a50a-3eea66c6a307}")]
  public class AxXComm : System.Windows.Forms.AxHost {
    
    /// <summary>
    /// The control's _XComm interface. Only AttachInterfaces assigns it, so it is null until AxHost
    /// runs that method, and it stays null if the cast there throws. While it is null, every public
    /// member throws InvalidActiveXStateException instead of calling the control.
    /// </summary>
    private Drive_Xcomm._XComm ocx;
    
    /// <summary>
    /// Sink object for the control's events. CreateSink builds it with a reference to this wrapper
    /// and registers it through the cookie. Holding it in a field keeps it referenced for as long
    /// as the wrapper lives.
    /// </summary>
    private AxXCommEventMulticaster eventMulticaster;
    
    /// <summary>
    /// Connection handle created in CreateSink and used by DetachSink to disconnect the sink. It
    /// stays null if CreateSink threw before assigning it; DetachSink then throws on the null, and
    /// its catch absorbs that.
    /// </summary>
    private System.Windows.Forms.AxHost.ConnectionPointCookie cookie;
    
    /// <summary>
    /// Hands the class id to AxHost, which uses it to create the control; the same id appears in
    /// the ClsidAttribute on the class. Nothing is attached here, so ocx is still null when the
    /// constructor returns.
    /// </summary>
    public AxXComm() : 
        base("b8edd10d-33cc-4d15-a50a-3eea66c6a307") {
    }
    
    /// <summary>
    /// Hidden keeps the Forms designer from writing this property into form initialisation code.
    /// DispId gives the dispatch id under which the property is reached on the control.
    /// </summary>
    [System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.Runtime.InteropServices.DispId(1745027072)]
    public virtual bool DisabledServer {
      // With no control attached, the getter throws instead of returning a default false.
      get {
        if ((this.ocx == null)) {
          throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisabledServer", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
        }
        return this.ocx.DisabledServer;
      }
      // A value set before the control is attached is not cached for later: the setter throws
      // instead.
      set {
        if ((this.ocx == null)) {
          throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisabledServer", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
        }
        this.ocx.DisabledServer = value;
      }
    }
    
    /// <summary>
    /// Each event in this list is raised inside this class only by its matching internal RaiseOn
    /// method further down. Handlers added before the control exists are stored in the event field
    /// like any others.
    /// </summary>
    public event __XComm_XCommRXEventHandler XCommRX;
    
    public event __XComm_CardStoredEventHandler CardStored;
    
    public event __XComm_CardDeletedEventHandler CardDeleted;
    
    public event __XComm_CardReadErrorEventHandler CardReadError;
    
    public event __XComm_CardCodeIErrorEventHandler CardCodeIError;
    
    public event __XComm_CardPasswordErrorEventHandler CardPasswordError;
    
    public event __XComm_CardInsertedEventHandler CardInserted;
    
    public event __XComm_InCardAEventHandler InCardA;
    
    public event __XComm_OutCardAEventHandler OutCardA;
    
    public event __XComm_InCardBEventHandler InCardB;
    
    public event __XComm_OutCardBEventHandler OutCardB;
    
    public event __XComm_ReadBarCodeEventHandler ReadBarCode;
    
    /// <summary>
    /// Takes an Event suffix because a member named ReadCard would clash with the ReadCard methods
    /// of this class, which C# does not allow.
    /// </summary>
    public event __XComm_ReadCardEventHandler ReadCardEvent;
    
    public event __XComm_ReadCardAEventHandler ReadCardA;
    
    public event __XComm_ReadCardBEventHandler ReadCardB;
    
    public event __XComm_ReadPasswordEventHandler ReadPassword;
    
    public event __XComm_XCommFaultEventHandler XCommFault;
    
    public event __XComm_ReadSMSEventHandler ReadSMS;
    
    public event __XComm_SMSCommandLevel2EventHandler SMSCommandLevel2;
    
    public event __XComm_SMSCommandLevel3EventHandler SMSCommandLevel3;
    
    public event __XComm_MemoryStoredEventHandler MemoryStored;
    
    public event __XComm_MemoryDeletedEventHandler MemoryDeleted;
    
    public event __XComm_CardDelayedEventHandler CardDelayed;
    
    public event __XComm_RemoteCardDelayedEventHandler RemoteCardDelayed;
    
    public event __XComm_ReadSocketEventHandler ReadSocket;
    
    public event __XComm_ReadNumTransitionsEventHandler ReadNumTransitions;
    
    /// <summary>
    /// Named ReadLogCardEvent so that it does not collide with the ReadLogCard method, which has
    /// the same base name.
    /// </summary>
    public event __XComm_ReadLogCardEventHandler ReadLogCardEvent;
    
    public event __XComm_DeletedAllTransitionsEventHandler DeletedAllTransitions;
    
    public event __XComm_VideoMotionAlarmEventHandler VideoMotionAlarm;
    
    public event __XComm_ReadAIRQualityEventHandler ReadAIRQuality;
    
    public event __XComm_FireEventEventHandler FireEvent;
    
    public event __XComm_DisplayReadEventHandler DisplayRead;
    
    /// <summary>
    /// The Event suffix keeps this member apart from the two ResetButtonDSP method overloads.
    /// </summary>
    public event __XComm_ResetButtonDSPEventHandler ResetButtonDSPEvent;
    
    public event __XComm_DSPSwitchStatusEventHandler DSPSwitchStatus;
    
    /// <summary>
    /// Suffixed to avoid a name clash with the ReadLogCassaforte method overloads in this class.
    /// </summary>
    public event __XComm_ReadLogCassaforteEventHandler ReadLogCassaforteEvent;
    
    public event __XComm_ReadCardRecorderEventHandler ReadCardRecorder;
    
    public event __XComm_AdditionalDataEventHandler AdditionalData;
    
    /// <summary>
    /// Suffixed so that it does not share a name with the ReadDimmer method.
    /// </summary>
    public event __XComm_ReadDimmerEventHandler ReadDimmerEvent;
    
    public event __XComm_ElectronTerminateEventHandler ElectronTerminate;
    
    public event __XComm_ReadCardTVEventHandler ReadCardTV;
    
    public event __XComm_RemovedCardTVEventHandler RemovedCardTV;
    
    public event __XComm_PlayerMsgEventHandler PlayerMsg;
    
    public event __XComm_HPStatusEventHandler HPStatus;
    
    public event __XComm_HPStatusFullEventHandler HPStatusFull;
    
    public event __XComm_HPReadLogCardEventHandler HPReadLogCard;
    
    public event __XComm_XCSmsStatusEventHandler XCSmsStatus;
    
    public event __XComm_MailMessageEventHandler MailMessage;
    
    public event __XComm_IRcodeEventHandler IRcode;
    
    public event __XComm_WatchdogEventHandler Watchdog;
    
    public event __XComm_AutocutEventHandler Autocut;
    
    public event __XComm_StatusAuxEventHandler StatusAux;
    
    public event __XComm_SOSalarmEventHandler SOSalarm;
    
    public event __XComm_SubWatchdogHotelEventHandler SubWatchdogHotel;
    
    public event __XComm_HPStatusAuxTermoRegEventHandler HPStatusAuxTermoReg;
    
    public event __XComm_IntrusionEventHandler Intrusion;
    
    /// <summary>
    /// Short form for callers without a pwr value. It builds a four-slot array with an empty string
    /// in the pwr slot and invokes the control's method by reflection. Because button is passed by
    /// value, only ind and srv are copied back afterwards; whatever the control writes into the pwr
    /// slot is discarded.
    /// </summary>
    public virtual void ResetButtonDSP(short button, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ResetButtonDSP", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray = new object[] {
        button,
        ind,
        srv,
        ""};
      // GetMethod looks the member up by name alone, so this relies on _XComm exposing a single
      // method named ResetButtonDSP. Invoke writes each by-ref result back into paramsArray. An
      // exception thrown inside the control arrives wrapped in TargetInvocationException, while
      // the long overload lets it surface directly.
      typeof(Drive_Xcomm._XComm).GetMethod("ResetButtonDSP").Invoke(this.ocx, paramsArray);
      // Reflection writes each by-ref slot back as its parameter type, so slot 1 holds a boxed
      // short and the unboxing cast matches. Slot 2 is srv, copied on the next line.
      ind = ((short)(paramsArray[1]));
      srv = ((short)(paramsArray[2]));
    }
    
    /// <summary>
    /// Long form: every argument, including pwr, goes straight through the interface call, so
    /// values the control writes to any of the three by-ref arguments reach the caller's variables.
    /// </summary>
    public virtual void ResetButtonDSP(short button, ref short ind, ref short srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ResetButtonDSP", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.ResetButtonDSP(button, ref ind, ref srv, ref pwr);
    }
    
    /// <summary>
    /// Short form that fills the value slot with an empty string. Since value is not a caller
    /// variable here, nothing is copied back, and only the returned string reaches the caller.
    /// </summary>
    public virtual string SysCnfAux(string command) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SysCnfAux", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray1 = new object[] {
        command,
        ""};
      // The object returned by Invoke is cast to string; a null result passes through the cast as
      // null without error.
      string returnValue = ((string)(typeof(Drive_Xcomm._XComm).GetMethod("SysCnfAux").Invoke(this.ocx, paramsArray1)));
      return returnValue;
    }
    
    /// <summary>
    /// Direct call in which value is by-ref, so the caller sees anything the control writes to it,
    /// together with the returned string.
    /// </summary>
    public virtual string SysCnfAux(string command, ref string value) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SysCnfAux", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      string returnValue = this.ocx.SysCnfAux(command, ref value);
      return returnValue;
    }
    
    /// <summary>
    /// Same shape as the short SysCnfAux but reaches SysCnfPlc. The empty-string value slot is not
    /// read back, so the returned string is the only output.
    /// </summary>
    public virtual string SysCnfPlc(string command) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SysCnfPlc", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray2 = new object[] {
        command,
        ""};
      string returnValue = ((string)(typeof(Drive_Xcomm._XComm).GetMethod("SysCnfPlc").Invoke(this.ocx, paramsArray2)));
      return returnValue;
    }
    
    /// <summary>
    /// Forwards command and the caller's value variable unchanged, so the control can update value
    /// in place.
    /// </summary>
    public virtual string SysCnfPlc(string command, ref string value) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SysCnfPlc", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      string returnValue = this.ocx.SysCnfPlc(command, ref value);
      return returnValue;
    }
    
    /// <summary>
    /// Single form: the name is passed by value and the call returns nothing, so the wrapper only
    /// guards and forwards it.
    /// </summary>
    public virtual void ProcessName(string name) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ProcessName", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.ProcessName(name);
    }
    
    /// <summary>
    /// Here the first argument is by-ref, unlike most short forms. So slot 0 is copied back into
    /// wordOut, slot 1 into ind and slot 2 into srv. Only slot 3, the empty pwr default, is
    /// dropped.
    /// </summary>
    public virtual void SetAllOutput(ref string wordOut, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetAllOutput", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray3 = new object[] {
        wordOut,
        ind,
        srv,
        ""};
      typeof(Drive_Xcomm._XComm).GetMethod("SetAllOutput").Invoke(this.ocx, paramsArray3);
      // A null written by the control into slot 0 casts to a null wordOut rather than throwing.
      wordOut = ((string)(paramsArray3[0]));
      ind = ((short)(paramsArray3[1]));
      srv = ((short)(paramsArray3[2]));
    }
    
    /// <summary>
    /// Passes all four by-ref arguments straight through, so wordOut, ind, srv and pwr all reflect
    /// what the control leaves in them.
    /// </summary>
    public virtual void SetAllOutput(ref string wordOut, ref short ind, ref short srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetAllOutput", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.SetAllOutput(ref wordOut, ref ind, ref srv, ref pwr);
    }
    
    /// <summary>
    /// Fills two trailing slots, value and pwr, with empty strings. Only ind and srv come back, so
    /// anything the control returns through value is lost; callers who need it must use the long
    /// form.
    /// </summary>
    public virtual void SubCode(int code, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SubCode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray4 = new object[] {
        code,
        ind,
        srv,
        "",
        ""};
      // Five slots, for example {code, ind, srv, "", ""}. Slot 0 is by value and is never read
      // back.
      typeof(Drive_Xcomm._XComm).GetMethod("SubCode").Invoke(this.ocx, paramsArray4);
      ind = ((short)(paramsArray4[1]));
      srv = ((short)(paramsArray4[2]));
    }
    
    /// <summary>
    /// Forwards value and pwr as caller variables, so this is the overload that exposes the
    /// control's value output.
    /// </summary>
    public virtual void SubCode(int code, ref short ind, ref short srv, ref string value, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SubCode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.SubCode(code, ref ind, ref srv, ref value, ref pwr);
    }
    
    /// <summary>
    /// The short argument named value is passed by value here; ind and srv return from slots 1 and
    /// 2, and the empty pwr in slot 3 is discarded.
    /// </summary>
    public virtual void ReadLogCassaforte(short value, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ReadLogCassaforte", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray5 = new object[] {
        value,
        ind,
        srv,
        ""};
      typeof(Drive_Xcomm._XComm).GetMethod("ReadLogCassaforte").Invoke(this.ocx, paramsArray5);
      ind = ((short)(paramsArray5[1]));
      srv = ((short)(paramsArray5[2]));
    }
    
    /// <summary>
    /// All four arguments go straight through, with pwr supplied by the caller.
    /// </summary>
    public virtual void ReadLogCassaforte(short value, ref short ind, ref short srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ReadLogCassaforte", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.ReadLogCassaforte(value, ref ind, ref srv, ref pwr);
    }
    
    /// <summary>
    /// Short form with nine slots: the caller's seven arguments plus two zeros for data1 and data2.
    /// Plain 0 literals box as int, which matches those int parameters. After the call, slots 1 to
    /// 6 are copied back into cardNum, level, flagControl, dateScad, hourScad and timeframes, and
    /// the string result is returned.
    /// </summary>
    public virtual string WriteCard(int codeImp, ref int cardNum, ref short level, ref string flagControl, ref string dateScad, ref string hourScad, ref short timeframes) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WriteCard", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      // Example: codeImp 5 and cardNum 12 give {5, 12, level, flagControl, dateScad, hourScad,
      // timeframes, 0, 0}. Slot 0 is by value and is not read back, and slots 7 and 8 are dropped.
      object[] paramsArray6 = new object[] {
        codeImp,
        cardNum,
        level,
        flagControl,
        dateScad,
        hourScad,
        timeframes,
        0,
        0};
      // Unboxing slot 1 with (int) and slot 2 with (short) must follow the parameter types
      // exactly, since unboxing to any other type throws InvalidCastException.
      string returnValue = ((string)(typeof(Drive_Xcomm._XComm).GetMethod("WriteCard").Invoke(this.ocx, paramsArray6)));
      cardNum = ((int)(paramsArray6[1]));
      level = ((short)(paramsArray6[2]));
      flagControl = ((string)(paramsArray6[3]));
      dateScad = ((string)(paramsArray6[4]));
      hourScad = ((string)(paramsArray6[5]));
      timeframes = ((short)(paramsArray6[6]));
      return returnValue;
    }
    
    /// <summary>
    /// Also forwards data1 and data2 as caller variables, so whatever the control writes there
    /// reaches the caller.
    /// </summary>
    public virtual string WriteCard(int codeImp, ref int cardNum, ref short level, ref string flagControl, ref string dateScad, ref string hourScad, ref short timeframes, ref int data1, ref int data2) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WriteCard", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.WriteCard(codeImp, ref cardNum, ref level, ref flagControl, ref dateScad, 
              ref hourScad, ref timeframes, ref data1, ref data2);
    }
    
    /// <summary>
    /// The defaults mix three types: an empty string for pwr, an int 0 for codeB and a short 0 for
    /// livB. The (short) cast on the last one matters. Reflection converts arguments only by
    /// widening, so a boxed int in a short slot would make Invoke throw ArgumentException.
    /// </summary>
    public virtual void WriteValidCode(int codeA, ref short livA, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WriteValidCode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      // Seven slots in parameter order. Slots 1 to 3 (livA, ind, srv) are copied back. The pwr,
      // codeB and livB slots (4 to 6) are not, so values the control puts there are lost.
      object[] paramsArray7 = new object[] {
        codeA,
        livA,
        ind,
        srv,
        "",
        0,
        ((short)(0))};
      typeof(Drive_Xcomm._XComm).GetMethod("WriteValidCode").Invoke(this.ocx, paramsArray7);
      livA = ((short)(paramsArray7[1]));
      ind = ((short)(paramsArray7[2]));
      srv = ((short)(paramsArray7[3]));
    }
    
    /// <summary>
    /// Exposes the second code and level pair, codeB and livB, that the short form fills with
    /// zeros.
    /// </summary>
    public virtual void WriteValidCode(int codeA, ref short livA, ref short ind, ref short srv, ref string pwr, ref int codeB, ref short livB) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WriteValidCode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.WriteValidCode(codeA, ref livA, ref ind, ref srv, ref pwr, 
              ref codeB, ref livB);
    }
    
    /// <summary>
    /// Twelve slots: the caller's five arguments followed by seven empty strings for code and
    /// value3 to value8. Slots 1 to 4 (value1, value2, ind, srv) come back after the call. The
    /// seven defaulted slots are dropped, so only the long form exposes them.
    /// </summary>
    public virtual string MDT(string address, ref string value1, ref string value2, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MDT", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray8 = new object[] {
        address,
        value1,
        value2,
        ind,
        srv,
        "",
        "",
        "",
        "",
        "",
        "",
        ""};
      // The returned string comes from Invoke's object result; by the time it is read, the by-ref
      // slots already hold the control's outputs.
      string returnValue = ((string)(typeof(Drive_Xcomm._XComm).GetMethod("MDT").Invoke(this.ocx, paramsArray8)));
      value1 = ((string)(paramsArray8[1]));
      value2 = ((string)(paramsArray8[2]));
      ind = ((short)(paramsArray8[3]));
      srv = ((short)(paramsArray8[4]));
      return returnValue;
    }
    
    /// <summary>
    /// Passes all twelve arguments straight through; every argument after address is by-ref.
    /// </summary>
    public virtual string MDT(string address, ref string value1, ref string value2, ref short ind, ref short srv, ref string code, ref string value3, ref string value4, ref string value5, ref string value6, ref string value7, ref string value8) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MDT", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.MDT(address, ref value1, ref value2, ref ind, ref srv, ref code, ref value3, 
              ref value4, ref value5, ref value6, ref value7, ref value8);
    }
    
    /// <summary>
    /// The int value is by value; ind and srv are copied back from slots 1 and 2, and the pwr
    /// default in slot 3 is ignored.
    /// </summary>
    public virtual void SetOutPrx(int value, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetOutPrx", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray9 = new object[] {
        value,
        ind,
        srv,
        ""};
      typeof(Drive_Xcomm._XComm).GetMethod("SetOutPrx").Invoke(this.ocx, paramsArray9);
      ind = ((short)(paramsArray9[1]));
      srv = ((short)(paramsArray9[2]));
    }
    
    /// <summary>
    /// Direct call with the caller's pwr.
    /// </summary>
    public virtual void SetOutPrx(int value, ref short ind, ref short srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetOutPrx", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.SetOutPrx(value, ref ind, ref srv, ref pwr);
    }
    
    /// <summary>
    /// Empty strings fill the value and code slots. The bool result is unboxed from Invoke's return
    /// value, and ind and srv are copied from slots 1 and 2.
    /// </summary>
    public virtual bool WY(string address, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WY", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray10 = new object[] {
        address,
        ind,
        srv,
        "",
        ""};
      bool returnValue = ((bool)(typeof(Drive_Xcomm._XComm).GetMethod("WY").Invoke(this.ocx, paramsArray10)));
      ind = ((short)(paramsArray10[1]));
      srv = ((short)(paramsArray10[2]));
      return returnValue;
    }
    
    /// <summary>
    /// Forwards value and code as caller variables alongside ind and srv.
    /// </summary>
    public virtual bool WY(string address, ref short ind, ref short srv, ref string value, ref string code) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WY", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.WY(address, ref ind, ref srv, ref value, ref code);
    }
    
    /// <summary>
    /// Single form returning the control's byte result without any conversion in this wrapper.
    /// </summary>
    public virtual byte ByteDecode(string codeByte) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ByteDecode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.ByteDecode(codeByte);
    }
    
    /// <summary>
    /// The string value is by value; only ind and srv return, and the empty pwr slot is dropped.
    /// </summary>
    public virtual void CommandScene(string value, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CommandScene", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray11 = new object[] {
        value,
        ind,
        srv,
        ""};
      typeof(Drive_Xcomm._XComm).GetMethod("CommandScene").Invoke(this.ocx, paramsArray11);
      ind = ((short)(paramsArray11[1]));
      srv = ((short)(paramsArray11[2]));
    }
    
    /// <summary>
    /// Direct call with the caller's pwr.
    /// </summary>
    public virtual void CommandScene(string value, ref short ind, ref short srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CommandScene", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.CommandScene(value, ref ind, ref srv, ref pwr);
    }
    
    /// <summary>
    /// Single form: ind goes by value and srv by reference, and no argument is defaulted.
    /// </summary>
    public virtual void ReadDimmer(short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ReadDimmer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.ReadDimmer(ind, ref srv);
    }
    
    /// <summary>
    /// register is by value; value, ind and srv are copied back from slots 1 to 3, and the pwr slot
    /// (4) is dropped.
    /// </summary>
    public virtual void WriteDimmer(short register, ref short value, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WriteDimmer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray12 = new object[] {
        register,
        value,
        ind,
        srv,
        ""};
      typeof(Drive_Xcomm._XComm).GetMethod("WriteDimmer").Invoke(this.ocx, paramsArray12);
      value = ((short)(paramsArray12[1]));
      ind = ((short)(paramsArray12[2]));
      srv = ((short)(paramsArray12[3]));
    }
    
    /// <summary>
    /// Forwards all five arguments, pwr included.
    /// </summary>
    public virtual void WriteDimmer(short register, ref short value, ref short ind, ref short srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WriteDimmer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.WriteDimmer(register, ref value, ref ind, ref srv, ref pwr);
    }
    
    /// <summary>
    /// No arguments and no result, so the only logic here is the attachment check.
    /// </summary>
    public virtual void StartServer() {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("StartServer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.StartServer();
    }
    
    /// <summary>
    /// Same pattern as StartServer: guard, then forward.
    /// </summary>
    public virtual void StartWorkstation() {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("StartWorkstation", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.StartWorkstation();
    }
    
    /// <summary>
    /// Returns the control's int result. iSActive is by-ref, so the caller's bool holds whatever
    /// the control leaves in it.
    /// </summary>
    public virtual int SerchApp(string myName, ref bool iSActive) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SerchApp", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.SerchApp(myName, ref iSActive);
    }
    
    /// <summary>
    /// lForm is typed object and passed by reference, so the control receives it as a COM variant
    /// and may replace the caller's reference.
    /// </summary>
    public virtual void LockMouse(ref object lForm) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LockMouse", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.LockMouse(ref lForm);
    }
    
    /// <summary>
    /// Guard and forward, with no arguments.
    /// </summary>
    public virtual void UnlockMouse() {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("UnlockMouse", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.UnlockMouse();
    }
    
    /// <summary>
    /// Three slots: flag, srv and an empty value. Only srv (slot 1) is copied back, and the bool
    /// result is returned.
    /// </summary>
    public virtual bool Ext_Process_Flag(short flag, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Ext_Process_Flag", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray13 = new object[] {
        flag,
        srv,
        ""};
      bool returnValue = ((bool)(typeof(Drive_Xcomm._XComm).GetMethod("Ext_Process_Flag").Invoke(this.ocx, paramsArray13)));
      srv = ((short)(paramsArray13[1]));
      return returnValue;
    }
    
    /// <summary>
    /// Forwards value by reference, so the caller sees what the control writes to it.
    /// </summary>
    public virtual bool Ext_Process_Flag(short flag, ref short srv, ref string value) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Ext_Process_Flag", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.Ext_Process_Flag(flag, ref srv, ref value);
    }
    
    /// <summary>
    /// The string value goes by value; ind and srv come back from slots 1 and 2, and slot 3 (pwr)
    /// is dropped.
    /// </summary>
    public virtual void WriteEnabledCnfDSP(string value, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WriteEnabledCnfDSP", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray14 = new object[] {
        value,
        ind,
        srv,
        ""};
      typeof(Drive_Xcomm._XComm).GetMethod("WriteEnabledCnfDSP").Invoke(this.ocx, paramsArray14);
      ind = ((short)(paramsArray14[1]));
      srv = ((short)(paramsArray14[2]));
    }
    
    /// <summary>
    /// Direct call including pwr.
    /// </summary>
    public virtual void WriteEnabledCnfDSP(string value, ref short ind, ref short srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WriteEnabledCnfDSP", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.WriteEnabledCnfDSP(value, ref ind, ref srv, ref pwr);
    }
    
    /// <summary>
    /// Same layout as WriteEnabledCnfDSP: code by value, ind and srv returned, empty pwr dropped.
    /// </summary>
    public virtual void WriteDSPSetting(string code, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WriteDSPSetting", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray15 = new object[] {
        code,
        ind,
        srv,
        ""};
      typeof(Drive_Xcomm._XComm).GetMethod("WriteDSPSetting").Invoke(this.ocx, paramsArray15);
      ind = ((short)(paramsArray15[1]));
      srv = ((short)(paramsArray15[2]));
    }
    
    /// <summary>
    /// Direct call with the caller's pwr.
    /// </summary>
    public virtual void WriteDSPSetting(string code, ref short ind, ref short srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WriteDSPSetting", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.WriteDSPSetting(code, ref ind, ref srv, ref pwr);
    }
    
    /// <summary>
    /// Here the dropped last slot is value, not pwr. id (slot 1) and srv (slot 2) are copied back.
    /// </summary>
    public virtual void MultimediaPlayer(string cmd, ref short id, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MultimediaPlayer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray16 = new object[] {
        cmd,
        id,
        srv,
        ""};
      typeof(Drive_Xcomm._XComm).GetMethod("MultimediaPlayer").Invoke(this.ocx, paramsArray16);
      id = ((short)(paramsArray16[1]));
      srv = ((short)(paramsArray16[2]));
    }
    
    /// <summary>
    /// Gives the caller the value slot that the short form discards.
    /// </summary>
    public virtual void MultimediaPlayer(string cmd, ref short id, ref short srv, ref string value) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MultimediaPlayer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.MultimediaPlayer(cmd, ref id, ref srv, ref value);
    }
    
    /// <summary>
    /// Single form; all four string arguments after key are by-ref, and the control's string result
    /// is returned unchanged.
    /// </summary>
    public virtual string IntSyswin(short key, ref string name1, ref string name2, ref string nameValue, ref string value) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("IntSyswin", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.IntSyswin(key, ref name1, ref name2, ref nameValue, ref value);
    }
    
    /// <summary>
    /// CounterIn1, CounterIn2 and CounterIn3 share one shape. Each forwards ind by value and srv by
    /// reference to the control member of the same name and returns its string.
    /// </summary>
    public virtual string CounterIn1(short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CounterIn1", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.CounterIn1(ind, ref srv);
    }
    
    /// <summary>
    /// Same as CounterIn1 apart from the member reached.
    /// </summary>
    public virtual string CounterIn2(short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CounterIn2", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.CounterIn2(ind, ref srv);
    }
    
    /// <summary>
    /// Same as CounterIn1 apart from the member reached.
    /// </summary>
    public virtual string CounterIn3(short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CounterIn3", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.CounterIn3(ind, ref srv);
    }
    
    /// <summary>
    /// Forwards ind and srv and returns nothing; srv reflects whatever the control writes.
    /// </summary>
    public virtual void ReadCounter(short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ReadCounter", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.ReadCounter(ind, ref srv);
    }
    
    /// <summary>
    /// Returns the control's string directly, with no arguments passed.
    /// </summary>
    public virtual string ObjVersion() {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ObjVersion", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.ObjVersion();
    }
    
    /// <summary>
    /// Six slots: address, numReg, ind and srv, then empty strings for value and code. Slots 1 to 3
    /// become numReg, ind and srv after the call, and the int result is unboxed from Invoke's
    /// return value.
    /// </summary>
    public virtual int DTHP(string address, ref short numReg, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DTHP", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray17 = new object[] {
        address,
        numReg,
        ind,
        srv,
        "",
        ""};
      int returnValue = ((int)(typeof(Drive_Xcomm._XComm).GetMethod("DTHP").Invoke(this.ocx, paramsArray17)));
      numReg = ((short)(paramsArray17[1]));
      ind = ((short)(paramsArray17[2]));
      srv = ((short)(paramsArray17[3]));
      return returnValue;
    }
    
    /// <summary>
    /// Forwards value and code as caller variables.
    /// </summary>
    public virtual int DTHP(string address, ref short numReg, ref short ind, ref short srv, ref string value, ref string code) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DTHP", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.DTHP(address, ref numReg, ref ind, ref srv, ref value, ref code);
    }
    
    /// <summary>
    /// Returns the control's Drive_Xcomm.Flag value as is; this wrapper does not inspect it.
    /// </summary>
    public virtual Drive_Xcomm.Flag HP_ReadIO(short address, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("HP_ReadIO", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.HP_ReadIO(address, ref ind, ref srv);
    }
    
    /// <summary>
    /// The only short form in this class whose default is "*" rather than an empty string: the
    /// value slot starts as "*". Slots 1 to 4 are copied back into root, key, section and
    /// nameValue, and slot 5 is dropped. Example: registry "a" with four empty refs sends {"a", "",
    /// "", "", "", "*"}.
    /// </summary>
    public virtual string XML(string registry, ref string root, ref string key, ref string section, ref string nameValue) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XML", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray18 = new object[] {
        registry,
        root,
        key,
        section,
        nameValue,
        "*"};
      string returnValue = ((string)(typeof(Drive_Xcomm._XComm).GetMethod("XML").Invoke(this.ocx, paramsArray18)));
      root = ((string)(paramsArray18[1]));
      key = ((string)(paramsArray18[2]));
      section = ((string)(paramsArray18[3]));
      nameValue = ((string)(paramsArray18[4]));
      return returnValue;
    }
    
    /// <summary>
    /// The caller supplies value, replacing the "*" default used by the short form.
    /// </summary>
    public virtual string XML(string registry, ref string root, ref string key, ref string section, ref string nameValue, ref string value) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XML", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.XML(registry, ref root, ref key, ref section, ref nameValue, ref value);
    }
    
    /// <summary>
    /// The explicit float cast converts the control's numeric result; if that result is a wider
    /// type, precision beyond float is lost.
    /// </summary>
    public virtual float BufferCount(int buffer, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BufferCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return ((float)(this.ocx.BufferCount(buffer, ref ind, ref srv)));
    }
    
    /// <summary>
    /// Calls the control with a pause of 10. The argument is by value, so it goes through the
    /// compiled interface call rather than by reflection.
    /// </summary>
    public virtual void CallFilter() {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CallFilter", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.CallFilter(10);
    }
    
    /// <summary>
    /// Passes the caller's pause unchanged.
    /// </summary>
    public virtual void CallFilter(int pause) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CallFilter", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.CallFilter(pause);
    }
    
    /// <summary>
    /// index is by value; ind and srv return from slots 1 and 2, and the empty pwr in slot 3 is
    /// discarded.
    /// </summary>
    public virtual void ReadDaikinMode(short index, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ReadDaikinMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray19 = new object[] {
        index,
        ind,
        srv,
        ""};
      typeof(Drive_Xcomm._XComm).GetMethod("ReadDaikinMode").Invoke(this.ocx, paramsArray19);
      ind = ((short)(paramsArray19[1]));
      srv = ((short)(paramsArray19[2]));
    }
    
    /// <summary>
    /// Direct call with the caller's pwr.
    /// </summary>
    public virtual void ReadDaikinMode(short index, ref short ind, ref short srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ReadDaikinMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.ReadDaikinMode(index, ref ind, ref srv, ref pwr);
    }
    
    /// <summary>
    /// Single form: command by value, with value, ind and srv by reference for the control to fill
    /// or update.
    /// </summary>
    public virtual void HP_ReadConfiguration(int command, ref string value, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("HP_ReadConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.HP_ReadConfiguration(command, ref value, ref ind, ref srv);
    }
    
    /// <summary>
    /// Single form that requires pwr; there is no overload that defaults it.
    /// </summary>
    public virtual void HP_WriteConfiguration(int command, ref string value, ref short ind, ref short srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("HP_WriteConfiguration", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.HP_WriteConfiguration(command, ref value, ref ind, ref srv, ref pwr);
    }
    
    /// <summary>
    /// dayWeek is by value; master, node, ind and srv are by reference.
    /// </summary>
    public virtual void HP_ReadChrono(short dayWeek, ref short master, ref short node, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("HP_ReadChrono", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.HP_ReadChrono(dayWeek, ref master, ref node, ref ind, ref srv);
    }
    
    /// <summary>
    /// Fifteen arguments go through in the order shown. master is by value and every other argument
    /// is by reference, so values the control writes back land in the caller's variables.
    /// </summary>
    public virtual void HP_WriteChrono(short master, ref short node, ref short group, ref short hour1, ref short hour2, ref short hour3, ref short hour4, ref short hour5, ref short hour6, ref short hour7, ref short hour8, ref short dayWeek, ref short ind, ref short srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("HP_WriteChrono", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.HP_WriteChrono(master, ref node, ref group, ref hour1, ref hour2, ref hour3, ref hour4, 
              ref hour5, ref hour6, ref hour7, ref hour8, ref dayWeek, ref ind, ref srv, 
              ref pwr);
    }
    
    /// <summary>
    /// Single form; iS_Slave is a by-ref bool alongside the short I/O values and pwr.
    /// </summary>
    public virtual void ResetOneInputIO(short num_Inp, ref short masterIO, ref short slaveIO, ref bool iS_Slave, ref short ind, ref short srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ResetOneInputIO", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.ResetOneInputIO(num_Inp, ref masterIO, ref slaveIO, ref iS_Slave, ref ind, ref srv, ref pwr);
    }
    
    /// <summary>
    /// Nine slots: attended defaults to false and pwr to an empty string. Slots 1 to 6 copy back
    /// channel, value, delay1, delay2, ind and srv. Slots 7 and 8 (attended and pwr) are not read
    /// back.
    /// </summary>
    public virtual void DMX_SetValue(byte mode, ref short channel, ref short value, ref short delay1, ref short delay2, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DMX_SetValue", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray20 = new object[] {
        mode,
        channel,
        value,
        delay1,
        delay2,
        ind,
        srv,
        false,
        ""};
      // A plain false boxes as bool, which matches the by-ref bool parameter, so no cast is needed
      // in the array.
      typeof(Drive_Xcomm._XComm).GetMethod("DMX_SetValue").Invoke(this.ocx, paramsArray20);
      channel = ((short)(paramsArray20[1]));
      value = ((short)(paramsArray20[2]));
      delay1 = ((short)(paramsArray20[3]));
      delay2 = ((short)(paramsArray20[4]));
      ind = ((short)(paramsArray20[5]));
      srv = ((short)(paramsArray20[6]));
    }
    
    public virtual void DMX_SetValue(byte mode, ref short channel, ref short value, ref short delay1, ref short delay2, ref short ind, ref short srv, ref bool attended, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DMX_SetValue", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.DMX_SetValue(mode, ref channel, ref value, ref delay1, ref delay2, ref ind, ref srv, ref attended, ref pwr);
    }
    
    /// <summary>
    /// Single form; mode is by value as a byte, and channel, ind and srv are by-ref.
    /// </summary>
    public virtual void DMX_ReadValue(byte mode, ref short channel, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DMX_ReadValue", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.DMX_ReadValue(mode, ref channel, ref ind, ref srv);
    }
    
    /// <summary>
    /// Same argument shape as DMX_ReadValue but reaches DMX_ReadDefaultValue.
    /// </summary>
    public virtual void DMX_ReadDefaultValue(byte mode, ref short channel, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DMX_ReadDefaultValue", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.DMX_ReadDefaultValue(mode, ref channel, ref ind, ref srv);
    }
    
    /// <summary>
    /// Six slots with pwr defaulted to an empty string. channel, value, ind and srv come back from
    /// slots 1 to 4.
    /// </summary>
    public virtual void DMX_WriteDefaultValue(byte mode, ref short channel, ref byte value, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DMX_WriteDefaultValue", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray21 = new object[] {
        mode,
        channel,
        value,
        ind,
        srv,
        ""};
      typeof(Drive_Xcomm._XComm).GetMethod("DMX_WriteDefaultValue").Invoke(this.ocx, paramsArray21);
      channel = ((short)(paramsArray21[1]));
      // value is a byte here, so slot 2 is unboxed with (byte). Unboxing needs the exact type, so
      // a (short) cast would throw InvalidCastException.
      value = ((byte)(paramsArray21[2]));
      ind = ((short)(paramsArray21[3]));
      srv = ((short)(paramsArray21[4]));
    }
    
    /// <summary>
    /// Direct call including pwr.
    /// </summary>
    public virtual void DMX_WriteDefaultValue(byte mode, ref short channel, ref byte value, ref short ind, ref short srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DMX_WriteDefaultValue", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.DMX_WriteDefaultValue(mode, ref channel, ref value, ref ind, ref srv, ref pwr);
    }
    
    /// <summary>
    /// ind is by value, so srv (slot 1) is the only value copied back; the empty pwr in slot 2 is
    /// dropped.
    /// </summary>
    public virtual void DMX_Reset(short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DMX_Reset", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray22 = new object[] {
        ind,
        srv,
        ""};
      typeof(Drive_Xcomm._XComm).GetMethod("DMX_Reset").Invoke(this.ocx, paramsArray22);
      srv = ((short)(paramsArray22[1]));
    }
    
    /// <summary>
    /// Direct call with the caller's pwr.
    /// </summary>
    public virtual void DMX_Reset(short ind, ref short srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DMX_Reset", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.DMX_Reset(ind, ref srv, ref pwr);
    }
    
    /// <summary>
    /// ind is an int here, not a short as in most members, so slot 2 is unboxed with (int). data,
    /// ind and srv come back from slots 1 to 3.
    /// </summary>
    public virtual void WriteValue(int xC_Code, ref string data, ref int ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WriteValue", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray23 = new object[] {
        xC_Code,
        data,
        ind,
        srv,
        ""};
      typeof(Drive_Xcomm._XComm).GetMethod("WriteValue").Invoke(this.ocx, paramsArray23);
      data = ((string)(paramsArray23[1]));
      ind = ((int)(paramsArray23[2]));
      srv = ((short)(paramsArray23[3]));
    }
    
    /// <summary>
    /// Forwards pwr as a caller variable.
    /// </summary>
    public virtual void WriteValue(int xC_Code, ref string data, ref int ind, ref short srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WriteValue", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.WriteValue(xC_Code, ref data, ref ind, ref srv, ref pwr);
    }
    
    /// <summary>
    /// Same slot layout as WriteValue: data from slot 1, int ind from slot 2, srv from slot 3, with
    /// pwr dropped.
    /// </summary>
    public virtual void ReadValue(int xC_Code, ref string data, ref int ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ReadValue", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray24 = new object[] {
        xC_Code,
        data,
        ind,
        srv,
        ""};
      typeof(Drive_Xcomm._XComm).GetMethod("ReadValue").Invoke(this.ocx, paramsArray24);
      data = ((string)(paramsArray24[1]));
      ind = ((int)(paramsArray24[2]));
      srv = ((short)(paramsArray24[3]));
    }
    
    /// <summary>
    /// Direct call with the caller's pwr.
    /// </summary>
    public virtual void ReadValue(int xC_Code, ref string data, ref int ind, ref short srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ReadValue", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.ReadValue(xC_Code, ref data, ref ind, ref srv, ref pwr);
    }
    
    /// <summary>
    /// pwr defaults to an empty string and delay to a short 0. activity, vAddress (an int) and svr
    /// are copied back from slots 1 to 3, while delay is not.
    /// </summary>
    public virtual void Enabled_Card(int nCard, ref short activity, ref int vAddress, ref short svr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Enabled_Card", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray25 = new object[] {
        nCard,
        activity,
        vAddress,
        svr,
        "",
        ((short)(0))};
      typeof(Drive_Xcomm._XComm).GetMethod("Enabled_Card").Invoke(this.ocx, paramsArray25);
      activity = ((short)(paramsArray25[1]));
      vAddress = ((int)(paramsArray25[2]));
      svr = ((short)(paramsArray25[3]));
    }
    
    /// <summary>
    /// Exposes pwr and delay, which the short form fixes at an empty string and 0.
    /// </summary>
    public virtual void Enabled_Card(int nCard, ref short activity, ref int vAddress, ref short svr, ref string pwr, ref short delay) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Enabled_Card", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.Enabled_Card(nCard, ref activity, ref vAddress, ref svr, ref pwr, ref delay);
    }
    
    /// <summary>
    /// vAddress is by value, so only svr (slot 1) returns; the empty pwr in slot 2 is dropped.
    /// </summary>
    public virtual void ReadCard(int vAddress, ref short svr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ReadCard", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray26 = new object[] {
        vAddress,
        svr,
        ""};
      typeof(Drive_Xcomm._XComm).GetMethod("ReadCard").Invoke(this.ocx, paramsArray26);
      svr = ((short)(paramsArray26[1]));
    }
    
    /// <summary>
    /// Direct call with the caller's pwr.
    /// </summary>
    public virtual void ReadCard(int vAddress, ref short svr, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ReadCard", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.ReadCard(vAddress, ref svr, ref pwr);
    }
    
    /// <summary>
    /// Returns the control's bool result unchanged.
    /// </summary>
    public virtual bool ConnectSRV() {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ConnectSRV", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.ConnectSRV();
    }
    
    /// <summary>
    /// Same as ConnectSRV but reaches ConnectWS.
    /// </summary>
    public virtual bool ConnectWS() {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ConnectWS", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.ConnectWS();
    }
    
    /// <summary>
    /// phoneNumber is by value; msg, srv and pwr are by reference, so the control can change any of
    /// them.
    /// </summary>
    public virtual void Send_SMS(string phoneNumber, ref string msg, ref short srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Send_SMS", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.Send_SMS(phoneNumber, ref msg, ref srv, ref pwr);
    }
    
    /// <summary>
    /// Same argument shape as Send_SMS, with an address string in place of the number.
    /// </summary>
    public virtual void Send_E_Mail(string address, ref string msg, ref short srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Send_E_Mail", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.Send_E_Mail(address, ref msg, ref srv, ref pwr);
    }
    
    /// <summary>
    /// Same argument shape as Send_SMS, with a fax number.
    /// </summary>
    public virtual void Send_Fax(string faxNumber, ref string msg, ref short srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Send_Fax", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.Send_Fax(faxNumber, ref msg, ref srv, ref pwr);
    }
    
    /// <summary>
    /// Passes voice as a short 0 and returns Invoke's result as an object without conversion, so
    /// the caller gets whatever boxed value or null the control returns.
    /// </summary>
    public virtual object LocalVoice(string msg) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LocalVoice", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray27 = new object[] {
        msg,
        ((short)(0))};
      object returnValue = typeof(Drive_Xcomm._XComm).GetMethod("LocalVoice").Invoke(this.ocx, paramsArray27);
      return returnValue;
    }
    
    /// <summary>
    /// Forwards voice by reference and returns the object result directly.
    /// </summary>
    public virtual object LocalVoice(string msg, ref short voice) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LocalVoice", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.LocalVoice(msg, ref voice);
    }
    
    /// <summary>
    /// Same pattern as the short LocalVoice: voice defaults to a short 0 and nothing is copied
    /// back.
    /// </summary>
    public virtual object VoiceOnTheNet(string msg) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("VoiceOnTheNet", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray28 = new object[] {
        msg,
        ((short)(0))};
      object returnValue = typeof(Drive_Xcomm._XComm).GetMethod("VoiceOnTheNet").Invoke(this.ocx, paramsArray28);
      return returnValue;
    }
    
    /// <summary>
    /// Direct call with the caller's voice variable.
    /// </summary>
    public virtual object VoiceOnTheNet(string msg, ref short voice) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("VoiceOnTheNet", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.VoiceOnTheNet(msg, ref voice);
    }
    
    /// <summary>
    /// srv defaults to a short 0. port (an int, slot 1) and msg (slot 2) are copied back, while srv
    /// is not, so this form gives no srv result.
    /// </summary>
    public virtual object WriteSocket(string iP, ref int port, ref string msg) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WriteSocket", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray29 = new object[] {
        iP,
        port,
        msg,
        ((short)(0))};
      object returnValue = typeof(Drive_Xcomm._XComm).GetMethod("WriteSocket").Invoke(this.ocx, paramsArray29);
      port = ((int)(paramsArray29[1]));
      msg = ((string)(paramsArray29[2]));
      return returnValue;
    }
    
    /// <summary>
    /// Forwards srv by reference along with port and msg.
    /// </summary>
    public virtual object WriteSocket(string iP, ref int port, ref string msg, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WriteSocket", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.WriteSocket(iP, ref port, ref msg, ref srv);
    }
    
    /// <summary>
    /// Passes pass by value and returns the control's string.
    /// </summary>
    public virtual string SendPassword(string pass) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SendPassword", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.SendPassword(pass);
    }
    
    /// <summary>
    /// vAddress is a short here, whereas ReadLogCard and DeleteAllMemoryAux take an int and also
    /// take srv as an int.
    /// </summary>
    public virtual void ReadNumTransAux(short vAddress, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ReadNumTransAux", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.ReadNumTransAux(vAddress, ref srv);
    }
    
    /// <summary>
    /// Both arguments are ints, unlike the short srv used by most members.
    /// </summary>
    public virtual void ReadLogCard(int vAddress, ref int srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ReadLogCard", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.ReadLogCard(vAddress, ref srv);
    }
    
    /// <summary>
    /// Requires pwr; srv is an int passed by reference.
    /// </summary>
    public virtual void DeleteAllMemoryAux(int vAddress, ref int srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DeleteAllMemoryAux", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.DeleteAllMemoryAux(vAddress, ref srv, ref pwr);
    }
    
    /// <summary>
    /// Returns the control's short count directly.
    /// </summary>
    public virtual short MaxSrv() {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MaxSrv", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.MaxSrv();
    }
    
    /// <summary>
    /// Same pattern as MaxSrv.
    /// </summary>
    public virtual short MaxPlc() {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MaxPlc", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.MaxPlc();
    }
    
    /// <summary>
    /// ind is by value and srv is by ref; the int result is returned unchanged.
    /// </summary>
    public virtual int PlcType(short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PlcType", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.PlcType(ind, ref srv);
    }
    
    /// <summary>
    /// Six slots: shortDt defaults to false, and value and code to empty strings. Only ind and srv
    /// (slots 1 and 2) are copied back, and the int result is unboxed.
    /// </summary>
    public virtual int DT(string address, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DT", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray30 = new object[] {
        address,
        ind,
        srv,
        false,
        "",
        ""};
      // Invoke's object result must be a boxed int for this cast to succeed.
      int returnValue = ((int)(typeof(Drive_Xcomm._XComm).GetMethod("DT").Invoke(this.ocx, paramsArray30)));
      ind = ((short)(paramsArray30[1]));
      srv = ((short)(paramsArray30[2]));
      return returnValue;
    }
    
    /// <summary>
    /// Exposes shortDt, value and code, which the short form fixes.
    /// </summary>
    public virtual int DT(string address, ref short ind, ref short srv, ref bool shortDt, ref string value, ref string code) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DT", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.DT(address, ref ind, ref srv, ref shortDt, ref value, ref code);
    }
    
    /// <summary>
    /// address is by value, so srv (slot 1) is the only value read back; value and code start as
    /// empty strings and are dropped.
    /// </summary>
    public virtual string WK0(short address, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WK0", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray31 = new object[] {
        address,
        srv,
        "",
        ""};
      string returnValue = ((string)(typeof(Drive_Xcomm._XComm).GetMethod("WK0").Invoke(this.ocx, paramsArray31)));
      srv = ((short)(paramsArray31[1]));
      return returnValue;
    }
    
    /// <summary>
    /// Forwards value and code as caller variables.
    /// </summary>
    public virtual string WK0(short address, ref short srv, ref string value, ref string code) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WK0", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.WK0(address, ref srv, ref value, ref code);
    }
    
    /// <summary>
    /// Single form returning the control's bool.
    /// </summary>
    public virtual bool PLC_IN(string address, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PLC_IN", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.PLC_IN(address, ref ind, ref srv);
    }
    
    /// <summary>
    /// Same shape as PLC_IN.
    /// </summary>
    public virtual bool PLC_OUT(string address, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PLC_OUT", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.PLC_OUT(address, ref ind, ref srv);
    }
    
    /// <summary>
    /// Empty strings fill value and code; the bool result is returned, and ind and srv come from
    /// slots 1 and 2.
    /// </summary>
    public virtual bool WR(string address, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WR", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray32 = new object[] {
        address,
        ind,
        srv,
        "",
        ""};
      bool returnValue = ((bool)(typeof(Drive_Xcomm._XComm).GetMethod("WR").Invoke(this.ocx, paramsArray32)));
      ind = ((short)(paramsArray32[1]));
      srv = ((short)(paramsArray32[2]));
      return returnValue;
    }
    
    /// <summary>
    /// Direct call exposing value and code.
    /// </summary>
    public virtual bool WR(string address, ref short ind, ref short srv, ref string value, ref string code) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WR", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.WR(address, ref ind, ref srv, ref value, ref code);
    }
    
    /// <summary>
    /// Same slot layout as WR, but the result is unboxed as an int.
    /// </summary>
    public virtual int SV(string address, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SV", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray33 = new object[] {
        address,
        ind,
        srv,
        "",
        ""};
      int returnValue = ((int)(typeof(Drive_Xcomm._XComm).GetMethod("SV").Invoke(this.ocx, paramsArray33)));
      ind = ((short)(paramsArray33[1]));
      srv = ((short)(paramsArray33[2]));
      return returnValue;
    }
    
    /// <summary>
    /// Direct call exposing value and code.
    /// </summary>
    public virtual int SV(string address, ref short ind, ref short srv, ref string value, ref string code) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SV", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.SV(address, ref ind, ref srv, ref value, ref code);
    }
    
    /// <summary>
    /// Single form: address by value, ind and srv by reference, and the int result returned.
    /// </summary>
    public virtual int EV(string address, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("EV", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.EV(address, ref ind, ref srv);
    }
    
    /// <summary>
    /// No caller argument is by-ref, so nothing is copied back. Both string slots start empty and
    /// only the returned string reaches the caller.
    /// </summary>
    public virtual string WK1(short address) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WK1", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray34 = new object[] {
        address,
        "",
        ""};
      string returnValue = ((string)(typeof(Drive_Xcomm._XComm).GetMethod("WK1").Invoke(this.ocx, paramsArray34)));
      return returnValue;
    }
    
    /// <summary>
    /// Forwards value and code by reference.
    /// </summary>
    public virtual string WK1(short address, ref string value, ref string code) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WK1", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.WK1(address, ref value, ref code);
    }
    
    /// <summary>
    /// Single form returning the control's bool.
    /// </summary>
    public virtual bool MX(string address, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MX", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.MX(address, ref ind, ref srv);
    }
    
    /// <summary>
    /// Same slot layout as WR: value and code default to empty strings, and ind and srv come from
    /// slots 1 and 2.
    /// </summary>
    public virtual bool MY(string address, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MY", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray35 = new object[] {
        address,
        ind,
        srv,
        "",
        ""};
      bool returnValue = ((bool)(typeof(Drive_Xcomm._XComm).GetMethod("MY").Invoke(this.ocx, paramsArray35)));
      ind = ((short)(paramsArray35[1]));
      srv = ((short)(paramsArray35[2]));
      return returnValue;
    }
    
    /// <summary>
    /// Direct call exposing value and code.
    /// </summary>
    public virtual bool MY(string address, ref short ind, ref short srv, ref string value, ref string code) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MY", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.MY(address, ref ind, ref srv, ref value, ref code);
    }
    
    /// <summary>
    /// address is a short here, unlike the string address of MX; the bool result is returned.
    /// </summary>
    public virtual bool IH(short address, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("IH", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.IH(address, ref ind, ref srv);
    }
    
    /// <summary>
    /// Five slots with a short address; ind and srv return from slots 1 and 2, and the two empty
    /// strings are dropped.
    /// </summary>
    public virtual bool OH(short address, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OH", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray36 = new object[] {
        address,
        ind,
        srv,
        "",
        ""};
      bool returnValue = ((bool)(typeof(Drive_Xcomm._XComm).GetMethod("OH").Invoke(this.ocx, paramsArray36)));
      ind = ((short)(paramsArray36[1]));
      srv = ((short)(paramsArray36[2]));
      return returnValue;
    }
    
    /// <summary>
    /// Direct call exposing value and code.
    /// </summary>
    public virtual bool OH(short address, ref short ind, ref short srv, ref string value, ref string code) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OH", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.OH(address, ref ind, ref srv, ref value, ref code);
    }
    
    /// <summary>
    /// Same layout as OH but with a string address; the bool result is unboxed.
    /// </summary>
    public virtual bool WL(string address, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WL", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray37 = new object[] {
        address,
        ind,
        srv,
        "",
        ""};
      bool returnValue = ((bool)(typeof(Drive_Xcomm._XComm).GetMethod("WL").Invoke(this.ocx, paramsArray37)));
      ind = ((short)(paramsArray37[1]));
      srv = ((short)(paramsArray37[2]));
      return returnValue;
    }
    
    /// <summary>
    /// Direct call exposing value and code.
    /// </summary>
    public virtual bool WL(string address, ref short ind, ref short srv, ref string value, ref string code) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WL", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.WL(address, ref ind, ref srv, ref value, ref code);
    }
    
    /// <summary>
    /// Same six-slot layout as DT, with shortDt false and two empty strings; only ind and srv
    /// return.
    /// </summary>
    public virtual int LDT(string address, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LDT", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray38 = new object[] {
        address,
        ind,
        srv,
        false,
        "",
        ""};
      int returnValue = ((int)(typeof(Drive_Xcomm._XComm).GetMethod("LDT").Invoke(this.ocx, paramsArray38)));
      ind = ((short)(paramsArray38[1]));
      srv = ((short)(paramsArray38[2]));
      return returnValue;
    }
    
    /// <summary>
    /// Exposes shortDt, value and code.
    /// </summary>
    public virtual int LDT(string address, ref short ind, ref short srv, ref bool shortDt, ref string value, ref string code) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LDT", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.LDT(address, ref ind, ref srv, ref shortDt, ref value, ref code);
    }
    
    /// <summary>
    /// ind is by value, so srv (slot 1) is the only value copied back; value and code start empty.
    /// </summary>
    public virtual bool K0(short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("K0", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray39 = new object[] {
        ind,
        srv,
        "",
        ""};
      bool returnValue = ((bool)(typeof(Drive_Xcomm._XComm).GetMethod("K0").Invoke(this.ocx, paramsArray39)));
      srv = ((short)(paramsArray39[1]));
      return returnValue;
    }
    
    /// <summary>
    /// Direct call exposing value and code.
    /// </summary>
    public virtual bool K0(short ind, ref short srv, ref string value, ref string code) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("K0", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.K0(ind, ref srv, ref value, ref code);
    }
    
    /// <summary>
    /// Three slots and no by-ref caller argument, so only the bool result comes back.
    /// </summary>
    public virtual bool K1(short ind) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("K1", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray40 = new object[] {
        ind,
        "",
        ""};
      bool returnValue = ((bool)(typeof(Drive_Xcomm._XComm).GetMethod("K1").Invoke(this.ocx, paramsArray40)));
      return returnValue;
    }
    
    /// <summary>
    /// Forwards value and code by reference.
    /// </summary>
    public virtual bool K1(short ind, ref string value, ref string code) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("K1", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.K1(ind, ref value, ref code);
    }
    
    /// <summary>
    /// point is by value; the two empty-string slots are not read back, so the returned string is
    /// the only output.
    /// </summary>
    public virtual string DataPoint(string point) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DataPoint", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray41 = new object[] {
        point,
        "",
        ""};
      string returnValue = ((string)(typeof(Drive_Xcomm._XComm).GetMethod("DataPoint").Invoke(this.ocx, paramsArray41)));
      return returnValue;
    }
    
    /// <summary>
    /// Direct call exposing value and code.
    /// </summary>
    public virtual string DataPoint(string point, ref string value, ref string code) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DataPoint", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.DataPoint(point, ref value, ref code);
    }
    
    /// <summary>
    /// Passes msg by value and returns the control's string.
    /// </summary>
    public virtual string Send_Log(string msg) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Send_Log", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.Send_Log(msg);
    }
    
    /// <summary>
    /// Returns the control's short result directly.
    /// </summary>
    public virtual short MaxEny() {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MaxEny", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.MaxEny();
    }
    
    /// <summary>
    /// ind is by value and srv by ref; the string result is returned.
    /// </summary>
    public virtual string EnergyData(short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("EnergyData", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.EnergyData(ind, ref srv);
    }
    
    /// <summary>
    /// The dropped slot here is code, defaulted to an empty string; ind and srv come back from
    /// slots 1 and 2.
    /// </summary>
    public virtual string AuxEnergy(string value, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AuxEnergy", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray42 = new object[] {
        value,
        ind,
        srv,
        ""};
      string returnValue = ((string)(typeof(Drive_Xcomm._XComm).GetMethod("AuxEnergy").Invoke(this.ocx, paramsArray42)));
      ind = ((short)(paramsArray42[1]));
      srv = ((short)(paramsArray42[2]));
      return returnValue;
    }
    
    /// <summary>
    /// Forwards code by reference.
    /// </summary>
    public virtual string AuxEnergy(string value, ref short ind, ref short srv, ref string code) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AuxEnergy", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.AuxEnergy(value, ref ind, ref srv, ref code);
    }
    
    /// <summary>
    /// address is by value and srv by ref; the short result is returned unchanged.
    /// </summary>
    public virtual short CPU_Address(short address, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CPU_Address", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.CPU_Address(address, ref srv);
    }
    
    /// <summary>
    /// xData1 and xData2 default to empty strings and are not read back. level, data and ora return
    /// from slots 1 to 3, and the short result must be a boxed short for the unboxing cast.
    /// </summary>
    public virtual short Local_card(string num_card, ref string level, ref string data, ref string ora) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Local_card", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray43 = new object[] {
        num_card,
        level,
        data,
        ora,
        "",
        ""};
      short returnValue = ((short)(typeof(Drive_Xcomm._XComm).GetMethod("Local_card").Invoke(this.ocx, paramsArray43)));
      level = ((string)(paramsArray43[1]));
      data = ((string)(paramsArray43[2]));
      ora = ((string)(paramsArray43[3]));
      return returnValue;
    }
    
    /// <summary>
    /// Exposes xData1 and xData2 as caller variables.
    /// </summary>
    public virtual short Local_card(string num_card, ref string level, ref string data, ref string ora, ref string xData1, ref string xData2) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Local_card", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.Local_card(num_card, ref level, ref data, ref ora, ref xData1, ref xData2);
    }
    
    /// <summary>
    /// Here address is by-ref and comes back from slot 3, after inizio and fine from slots 1 and 2;
    /// svr comes from slot 4, and the empty pwr slot is dropped.
    /// </summary>
    public virtual void Set_Fasce(short num_Fascia, ref string inizio, ref string fine, ref short address, ref short svr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Set_Fasce", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray44 = new object[] {
        num_Fascia,
        inizio,
        fine,
        address,
        svr,
        ""};
      typeof(Drive_Xcomm._XComm).GetMethod("Set_Fasce").Invoke(this.ocx, paramsArray44);
      inizio = ((string)(paramsArray44[1]));
      fine = ((string)(paramsArray44[2]));
      address = ((short)(paramsArray44[3]));
      svr = ((short)(paramsArray44[4]));
    }
    
    /// <summary>
    /// Direct call with the caller's pwr.
    /// </summary>
    public virtual void Set_Fasce(short num_Fascia, ref string inizio, ref string fine, ref short address, ref short svr, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Set_Fasce", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.Set_Fasce(num_Fascia, ref inizio, ref fine, ref address, ref svr, ref pwr);
    }
    
    /// <summary>
    /// The dropped slot here is data, defaulted to an empty string; srv comes back from slot 1.
    /// </summary>
    public virtual void Busy(int code, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Busy", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray45 = new object[] {
        code,
        srv,
        ""};
      typeof(Drive_Xcomm._XComm).GetMethod("Busy").Invoke(this.ocx, paramsArray45);
      srv = ((short)(paramsArray45[1]));
    }
    
    /// <summary>
    /// Forwards data by reference.
    /// </summary>
    public virtual void Busy(int code, ref short srv, ref string data) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Busy", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.Busy(code, ref srv, ref data);
    }
    
    /// <summary>
    /// srv defaults to a short 0 and nameFile is by value, so nothing is copied back and this form
    /// gives the caller no status at all.
    /// </summary>
    public virtual void FrameCapture(string nameFile) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FrameCapture", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray46 = new object[] {
        nameFile,
        ((short)(0))};
      typeof(Drive_Xcomm._XComm).GetMethod("FrameCapture").Invoke(this.ocx, paramsArray46);
    }
    
    /// <summary>
    /// Forwards srv by reference so that the caller can read it.
    /// </summary>
    public virtual void FrameCapture(string nameFile, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FrameCapture", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.FrameCapture(nameFile, ref srv);
    }
    
    /// <summary>
    /// nameFile comes back from slot 1; srv, defaulted to a short 0 in slot 2, is not.
    /// </summary>
    public virtual void VideoCapture(short timeRecorder, ref string nameFile) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("VideoCapture", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray47 = new object[] {
        timeRecorder,
        nameFile,
        ((short)(0))};
      typeof(Drive_Xcomm._XComm).GetMethod("VideoCapture").Invoke(this.ocx, paramsArray47);
      nameFile = ((string)(paramsArray47[1]));
    }
    
    /// <summary>
    /// Direct call exposing srv.
    /// </summary>
    public virtual void VideoCapture(short timeRecorder, ref string nameFile, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("VideoCapture", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.VideoCapture(timeRecorder, ref nameFile, ref srv);
    }
    
    /// <summary>
    /// value is by value and srv is a discarded short 0, so the call returns no information.
    /// </summary>
    public virtual void SetUpperLimit(short value) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetUpperLimit", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray48 = new object[] {
        value,
        ((short)(0))};
      typeof(Drive_Xcomm._XComm).GetMethod("SetUpperLimit").Invoke(this.ocx, paramsArray48);
    }
    
    /// <summary>
    /// Direct call exposing srv.
    /// </summary>
    public virtual void SetUpperLimit(short value, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetUpperLimit", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.SetUpperLimit(value, ref srv);
    }
    
    /// <summary>
    /// Same layout as the short SetUpperLimit, but reaches SetLowerLimit.
    /// </summary>
    public virtual void SetLowerLimit(short value) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetLowerLimit", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray49 = new object[] {
        value,
        ((short)(0))};
      typeof(Drive_Xcomm._XComm).GetMethod("SetLowerLimit").Invoke(this.ocx, paramsArray49);
    }
    
    /// <summary>
    /// Direct call exposing srv.
    /// </summary>
    public virtual void SetLowerLimit(short value, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetLowerLimit", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.SetLowerLimit(value, ref srv);
    }
    
    /// <summary>
    /// destination is an int passed by value; nameFile returns from slot 1, and the short 0 srv
    /// slot is dropped.
    /// </summary>
    public virtual void MyVideo(int destination, ref string nameFile) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MyVideo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray50 = new object[] {
        destination,
        nameFile,
        ((short)(0))};
      typeof(Drive_Xcomm._XComm).GetMethod("MyVideo").Invoke(this.ocx, paramsArray50);
      nameFile = ((string)(paramsArray50[1]));
    }
    
    /// <summary>
    /// Direct call exposing srv.
    /// </summary>
    public virtual void MyVideo(int destination, ref string nameFile, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MyVideo", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.MyVideo(destination, ref nameFile, ref srv);
    }
    
    /// <summary>
    /// Passes the short cPU_Address by value and returns the control's int.
    /// </summary>
    public virtual int VirtualAddress(short cPU_Address, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("VirtualAddress", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.VirtualAddress(cPU_Address, ref srv);
    }
    
    /// <summary>
    /// The float cast converts the control's numeric result, as in BufferCount.
    /// </summary>
    public virtual float TaskTime(int process, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TaskTime", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return ((float)(this.ocx.TaskTime(process, ref srv)));
    }
    
    /// <summary>
    /// Single form taking one command string and returning a string; unlike SysCnfAux and SysCnfPlc
    /// it has no value argument.
    /// </summary>
    public virtual string SysCnf(string command) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SysCnf", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.SysCnf(command);
    }
    
    /// <summary>
    /// Single form; the related MEV method below has a short form as well.
    /// </summary>
    public virtual string MSV(short address, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MSV", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.MSV(address, ref ind, ref srv);
    }
    
    /// <summary>
    /// Five slots with empty value and code; ind and srv are copied from slots 1 and 2, and the
    /// string result is returned.
    /// </summary>
    public virtual string MEV(short address, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MEV", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray51 = new object[] {
        address,
        ind,
        srv,
        "",
        ""};
      string returnValue = ((string)(typeof(Drive_Xcomm._XComm).GetMethod("MEV").Invoke(this.ocx, paramsArray51)));
      ind = ((short)(paramsArray51[1]));
      srv = ((short)(paramsArray51[2]));
      return returnValue;
    }
    
    /// <summary>
    /// Direct call exposing value and code.
    /// </summary>
    public virtual string MEV(short address, ref short ind, ref short srv, ref string value, ref string code) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MEV", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.MEV(address, ref ind, ref srv, ref value, ref code);
    }
    
    /// <summary>
    /// Single form that requires pwr.
    /// </summary>
    public virtual void ResetInput(short ind, ref short srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ResetInput", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.ResetInput(ind, ref srv, ref pwr);
    }
    
    /// <summary>
    /// valueLed is by value; valueBuzzer, ind, srv and pwr are by reference.
    /// </summary>
    public virtual void SetLedPRX(short valueLed, ref short valueBuzzer, ref short ind, ref short srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetLedPRX", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.SetLedPRX(valueLed, ref valueBuzzer, ref ind, ref srv, ref pwr);
    }
    
    /// <summary>
    /// Single form; num_Inp by value, with pwr required.
    /// </summary>
    public virtual void ResetOneInput(short num_Inp, ref short ind, ref short srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ResetOneInput", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.ResetOneInput(num_Inp, ref ind, ref srv, ref pwr);
    }
    
    /// <summary>
    /// timeOFF, ind and srv come back from slots 1 to 3, and the empty pwr in slot 4 is dropped.
    /// </summary>
    public virtual void WriteDSPBuzzer(string value, ref short timeOFF, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WriteDSPBuzzer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray52 = new object[] {
        value,
        timeOFF,
        ind,
        srv,
        ""};
      typeof(Drive_Xcomm._XComm).GetMethod("WriteDSPBuzzer").Invoke(this.ocx, paramsArray52);
      timeOFF = ((short)(paramsArray52[1]));
      ind = ((short)(paramsArray52[2]));
      srv = ((short)(paramsArray52[3]));
    }
    
    /// <summary>
    /// Direct call with the caller's pwr.
    /// </summary>
    public virtual void WriteDSPBuzzer(string value, ref short timeOFF, ref short ind, ref short srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WriteDSPBuzzer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.WriteDSPBuzzer(value, ref timeOFF, ref ind, ref srv, ref pwr);
    }
    
    /// <summary>
    /// Same layout as the short WriteDSPBuzzer, but reaches WriteDSPBackLight.
    /// </summary>
    public virtual void WriteDSPBackLight(string value, ref short timeOFF, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WriteDSPBackLight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray53 = new object[] {
        value,
        timeOFF,
        ind,
        srv,
        ""};
      typeof(Drive_Xcomm._XComm).GetMethod("WriteDSPBackLight").Invoke(this.ocx, paramsArray53);
      timeOFF = ((short)(paramsArray53[1]));
      ind = ((short)(paramsArray53[2]));
      srv = ((short)(paramsArray53[3]));
    }
    
    /// <summary>
    /// Direct call with the caller's pwr.
    /// </summary>
    public virtual void WriteDSPBackLight(string value, ref short timeOFF, ref short ind, ref short srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WriteDSPBackLight", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.WriteDSPBackLight(value, ref timeOFF, ref ind, ref srv, ref pwr);
    }
    
    /// <summary>
    /// Ten slots. The eight by-ref caller values in slots 1 to 8 are copied back in order, from
    /// num_Line to srv, and slot 9 (pwr) is dropped. The copy-back indexes must follow the
    /// parameter order, because swapping two lines would quietly swap caller values of the same
    /// type.
    /// </summary>
    public virtual void DSPWriteMsg(string msg, ref short num_Line, ref short lineMode, ref short buzzMode, ref short buzzTime, ref short ledMode, ref short ledTime, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DSPWriteMsg", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray54 = new object[] {
        msg,
        num_Line,
        lineMode,
        buzzMode,
        buzzTime,
        ledMode,
        ledTime,
        ind,
        srv,
        ""};
      typeof(Drive_Xcomm._XComm).GetMethod("DSPWriteMsg").Invoke(this.ocx, paramsArray54);
      num_Line = ((short)(paramsArray54[1]));
      lineMode = ((short)(paramsArray54[2]));
      buzzMode = ((short)(paramsArray54[3]));
      buzzTime = ((short)(paramsArray54[4]));
      ledMode = ((short)(paramsArray54[5]));
      ledTime = ((short)(paramsArray54[6]));
      ind = ((short)(paramsArray54[7]));
      srv = ((short)(paramsArray54[8]));
    }
    
    /// <summary>
    /// Passes all ten arguments straight through.
    /// </summary>
    public virtual void DSPWriteMsg(string msg, ref short num_Line, ref short lineMode, ref short buzzMode, ref short buzzTime, ref short ledMode, ref short ledTime, ref short ind, ref short srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DSPWriteMsg", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.DSPWriteMsg(msg, ref num_Line, ref lineMode, ref buzzMode, ref buzzTime, ref ledMode, 
              ref ledTime, ref ind, ref srv, ref pwr);
    }
    
    /// <summary>
    /// msgL1 is by value. msgL2 and msgL3 come back from slots 1 and 2, and the seven shorts from
    /// slots 3 to 9. The empty pwr at slot 10 is dropped.
    /// </summary>
    public virtual void DSPWrite3Msg(string msgL1, ref string msgL2, ref string msgL3, ref short lineMode, ref short buzzMode, ref short buzzTime, ref short ledMode, ref short ledTime, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DSPWrite3Msg", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray55 = new object[] {
        msgL1,
        msgL2,
        msgL3,
        lineMode,
        buzzMode,
        buzzTime,
        ledMode,
        ledTime,
        ind,
        srv,
        ""};
      typeof(Drive_Xcomm._XComm).GetMethod("DSPWrite3Msg").Invoke(this.ocx, paramsArray55);
      msgL2 = ((string)(paramsArray55[1]));
      msgL3 = ((string)(paramsArray55[2]));
      lineMode = ((short)(paramsArray55[3]));
      buzzMode = ((short)(paramsArray55[4]));
      buzzTime = ((short)(paramsArray55[5]));
      ledMode = ((short)(paramsArray55[6]));
      ledTime = ((short)(paramsArray55[7]));
      ind = ((short)(paramsArray55[8]));
      srv = ((short)(paramsArray55[9]));
    }
    
    /// <summary>
    /// Direct call with the caller's pwr.
    /// </summary>
    public virtual void DSPWrite3Msg(string msgL1, ref string msgL2, ref string msgL3, ref short lineMode, ref short buzzMode, ref short buzzTime, ref short ledMode, ref short ledTime, ref short ind, ref short srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DSPWrite3Msg", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.DSPWrite3Msg(msgL1, ref msgL2, ref msgL3, ref lineMode, ref buzzMode, ref buzzTime, 
              ref ledMode, ref ledTime, ref ind, ref srv, ref pwr);
    }
    
    /// <summary>
    /// Twelve slots: ten by-ref caller values in slots 1 to 10 are copied back, from msgL2 to srv,
    /// and the empty pwr at slot 11 is dropped.
    /// </summary>
    public virtual void DSPWrite4Msg(string msgL1, ref string msgL2, ref string msgL3, ref string msgL4, ref short lineMode, ref short buzzMode, ref short buzzTime, ref short ledMode, ref short ledTime, ref short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DSPWrite4Msg", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray56 = new object[] {
        msgL1,
        msgL2,
        msgL3,
        msgL4,
        lineMode,
        buzzMode,
        buzzTime,
        ledMode,
        ledTime,
        ind,
        srv,
        ""};
      typeof(Drive_Xcomm._XComm).GetMethod("DSPWrite4Msg").Invoke(this.ocx, paramsArray56);
      msgL2 = ((string)(paramsArray56[1]));
      msgL3 = ((string)(paramsArray56[2]));
      msgL4 = ((string)(paramsArray56[3]));
      lineMode = ((short)(paramsArray56[4]));
      buzzMode = ((short)(paramsArray56[5]));
      buzzTime = ((short)(paramsArray56[6]));
      ledMode = ((short)(paramsArray56[7]));
      ledTime = ((short)(paramsArray56[8]));
      ind = ((short)(paramsArray56[9]));
      srv = ((short)(paramsArray56[10]));
    }
    
    /// <summary>
    /// Direct call with the caller's pwr.
    /// </summary>
    public virtual void DSPWrite4Msg(string msgL1, ref string msgL2, ref string msgL3, ref string msgL4, ref short lineMode, ref short buzzMode, ref short buzzTime, ref short ledMode, ref short ledTime, ref short ind, ref short srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DSPWrite4Msg", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.DSPWrite4Msg(msgL1, ref msgL2, ref msgL3, ref msgL4, ref lineMode, ref buzzMode, 
              ref buzzTime, ref ledMode, ref ledTime, ref ind, ref srv, ref pwr);
    }
    
    /// <summary>
    /// ind is by value, so only srv (slot 1) returns; the empty pwr in slot 2 is dropped.
    /// </summary>
    public virtual void ReadDisplay(short ind, ref short srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ReadDisplay", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      object[] paramsArray57 = new object[] {
        ind,
        srv,
        ""};
      typeof(Drive_Xcomm._XComm).GetMethod("ReadDisplay").Invoke(this.ocx, paramsArray57);
      srv = ((short)(paramsArray57[1]));
    }
    
    /// <summary>
    /// Direct call with the caller's pwr.
    /// </summary>
    public virtual void ReadDisplay(short ind, ref short srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ReadDisplay", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.ReadDisplay(ind, ref srv, ref pwr);
    }
    
    /// <summary>
    /// AxHost override that connects the event sink. It reads ocx, so it depends on
    /// AttachInterfaces having set it. Any exception is caught and dropped. When that happens,
    /// calls into the control still work but the RaiseOn methods receive nothing through this
    /// connection.
    /// </summary>
    protected override void CreateSink() {
      try {
        // The multicaster is created first so the cookie has a sink to register, and it receives
        // this wrapper as its constructor argument.
        this.eventMulticaster = new AxXCommEventMulticaster(this);
        // ConnectionPointCookie finds the control's connection point for the __XComm event
        // interface and advises eventMulticaster on it. The returned cookie is what DetachSink
        // later disconnects.
        this.cookie = new System.Windows.Forms.AxHost.ConnectionPointCookie(this.ocx, this.eventMulticaster, typeof(Drive_Xcomm.__XComm));
      }
      catch (System.Exception ) {
      }
    }
    
    /// <summary>
    /// AxHost override that undoes CreateSink. If cookie was never assigned, the null dereference
    /// throws and is caught here along with any other disconnect failure.
    /// </summary>
    protected override void DetachSink() {
      try {
        this.cookie.Disconnect();
      }
      catch (System.Exception ) {
      }
    }
    
    /// <summary>
    /// AxHost override that obtains the control. GetOcx returns the created control object and the
    /// cast queries it for _XComm. If the cast throws, ocx stays null and every public member then
    /// raises InvalidActiveXStateException.
    /// </summary>
    protected override void AttachInterfaces() {
      try {
        this.ocx = ((Drive_Xcomm._XComm)(this.GetOcx()));
      }
      catch (System.Exception ) {
      }
    }
    
    /// <summary>
    /// Passes sender and the event arguments unchanged to subscribers, and does nothing when there
    /// are none. Handlers run in subscription order on the calling thread, and a handler that
    /// throws stops the remaining ones. Nothing in this class calls this method; it is internal.
    /// </summary>
    internal void RaiseOnXCommRX(object sender, __XComm_XCommRXEvent e) {
      if ((this.XCommRX != null)) {
        this.XCommRX(sender, e);
      }
    }
    
    /// <summary>
    /// Same forwarding pattern as RaiseOnXCommRX, for the CardStored event.
    /// </summary>
    internal void RaiseOnCardStored(object sender, __XComm_CardStoredEvent e) {
      if ((this.CardStored != null)) {
        this.CardStored(sender, e);
      }
    }
    
    internal void RaiseOnCardDeleted(object sender, __XComm_CardDeletedEvent e) {
      if ((this.CardDeleted != null)) {
        this.CardDeleted(sender, e);
      }
    }
    
    internal void RaiseOnCardReadError(object sender, __XComm_CardReadErrorEvent e) {
      if ((this.CardReadError != null)) {
        this.CardReadError(sender, e);
      }
    }
    
    internal void RaiseOnCardCodeIError(object sender, __XComm_CardCodeIErrorEvent e) {
      if ((this.CardCodeIError != null)) {
        this.CardCodeIError(sender, e);
      }
    }
    
    internal void RaiseOnCardPasswordError(object sender, __XComm_CardPasswordErrorEvent e) {
      if ((this.CardPasswordError != null)) {
        this.CardPasswordError(sender, e);
      }
    }
    
    /// <summary>
    /// Forwards CardInserted to subscribers; with no subscribers the call returns without doing
    /// anything.
    /// </summary>
    internal void RaiseOnCardInserted(object sender, __XComm_CardInsertedEvent e) {
      if ((this.CardInserted != null)) {
        this.CardInserted(sender, e);
      }
    }
    
    internal void RaiseOnInCardA(object sender, __XComm_InCardAEvent e) {
      if ((this.InCardA != null)) {
        this.InCardA(sender, e);
      }
    }
    
    internal void RaiseOnOutCardA(object sender, __XComm_OutCardAEvent e) {
      if ((this.OutCardA != null)) {
        this.OutCardA(sender, e);
      }
    }
    
    internal void RaiseOnInCardB(object sender, __XComm_InCardBEvent e) {
      if ((this.InCardB != null)) {
        this.InCardB(sender, e);
      }
    }
    
    internal void RaiseOnOutCardB(object sender, __XComm_OutCardBEvent e) {
      if ((this.OutCardB != null)) {
        this.OutCardB(sender, e);
      }
    }
    
    internal void RaiseOnReadBarCode(object sender, __XComm_ReadBarCodeEvent e) {
      if ((this.ReadBarCode != null)) {
        this.ReadBarCode(sender, e);
      }
    }
    
    /// <summary>
    /// Raises the event named ReadCardEvent, which is separate from the ReadCard methods above.
    /// </summary>
    internal void RaiseOnReadCardEvent(object sender, __XComm_ReadCardEvent e) {
      if ((this.ReadCardEvent != null)) {
        this.ReadCardEvent(sender, e);
      }
    }
    
    internal void RaiseOnReadCardA(object sender, __XComm_ReadCardAEvent e) {
      if ((this.ReadCardA != null)) {
        this.ReadCardA(sender, e);
      }
    }
    
    internal void RaiseOnReadCardB(object sender, __XComm_ReadCardBEvent e) {
      if ((this.ReadCardB != null)) {
        this.ReadCardB(sender, e);
      }
    }
    
    internal void RaiseOnReadPassword(object sender, __XComm_ReadPasswordEvent e) {
      if ((this.ReadPassword != null)) {
        this.ReadPassword(sender, e);
      }
    }
    
    /// <summary>
    /// Forwards XCommFault. An exception from a handler propagates to whoever called this method.
    /// </summary>
    internal void RaiseOnXCommFault(object sender, __XComm_XCommFaultEvent e) {
      if ((this.XCommFault != null)) {
        this.XCommFault(sender, e);
      }
    }
    
    internal void RaiseOnReadSMS(object sender, __XComm_ReadSMSEvent e) {
      if ((this.ReadSMS != null)) {
        this.ReadSMS(sender, e);
      }
    }
    
    internal void RaiseOnSMSCommandLevel2(object sender, __XComm_SMSCommandLevel2Event e) {
      if ((this.SMSCommandLevel2 != null)) {
        this.SMSCommandLevel2(sender, e);
      }
    }
    
    internal void RaiseOnSMSCommandLevel3(object sender, __XComm_SMSCommandLevel3Event e) {
      if ((this.SMSCommandLevel3 != null)) {
        this.SMSCommandLevel3(sender, e);
      }
    }
    
    internal void RaiseOnMemoryStored(object sender, __XComm_MemoryStoredEvent e) {
      if ((this.MemoryStored != null)) {
        this.MemoryStored(sender, e);
      }
    }
    
    internal void RaiseOnMemoryDeleted(object sender, __XComm_MemoryDeletedEvent e) {
      if ((this.MemoryDeleted != null)) {
        this.MemoryDeleted(sender, e);
      }
    }
    
    internal void RaiseOnCardDelayed(object sender, __XComm_CardDelayedEvent e) {
      if ((this.CardDelayed != null)) {
        this.CardDelayed(sender, e);
      }
    }
    
    internal void RaiseOnRemoteCardDelayed(object sender, __XComm_RemoteCardDelayedEvent e) {
      if ((this.RemoteCardDelayed != null)) {
        this.RemoteCardDelayed(sender, e);
      }
    }
    
    /// <summary>
    /// Forwards ReadSocket; the sender is passed through unchanged rather than replaced with this
    /// wrapper.
    /// </summary>
    internal void RaiseOnReadSocket(object sender, __XComm_ReadSocketEvent e) {
      if ((this.ReadSocket != null)) {
        this.ReadSocket(sender, e);
      }
    }
    
    internal void RaiseOnReadNumTransitions(object sender, __XComm_ReadNumTransitionsEvent e) {
      if ((this.ReadNumTransitions != null)) {
        this.ReadNumTransitions(sender, e);
      }
    }
    
    internal void RaiseOnReadLogCardEvent(object sender, __XComm_ReadLogCardEvent e) {
      if ((this.ReadLogCardEvent != null)) {
        this.ReadLogCardEvent(sender, e);
      }
    }
    
    internal void RaiseOnDeletedAllTransitions(object sender, __XComm_DeletedAllTransitionsEvent e) {
      if ((this.DeletedAllTransitions != null)) {
        this.DeletedAllTransitions(sender, e);
      }
    }
    
    internal void RaiseOnVideoMotionAlarm(object sender, __XComm_VideoMotionAlarmEvent e) {
      if ((this.VideoMotionAlarm != null)) {
        this.VideoMotionAlarm(sender, e);
      }
    }
    
    internal void RaiseOnReadAIRQuality(object sender, __XComm_ReadAIRQualityEvent e) {
      if ((this.ReadAIRQuality != null)) {
        this.ReadAIRQuality(sender, e);
      }
    }
    
    internal void RaiseOnFireEvent(object sender, __XComm_FireEventEvent e) {
      if ((this.FireEvent != null)) {
        this.FireEvent(sender, e);
      }
    }
    
    internal void RaiseOnDisplayRead(object sender, __XComm_DisplayReadEvent e) {
      if ((this.DisplayRead != null)) {
        this.DisplayRead(sender, e);
      }
    }
    
    /// <summary>
    /// Raises ResetButtonDSPEvent, the event counterpart of the ResetButtonDSP methods.
    /// </summary>
    internal void RaiseOnResetButtonDSPEvent(object sender, __XComm_ResetButtonDSPEvent e) {
      if ((this.ResetButtonDSPEvent != null)) {
        this.ResetButtonDSPEvent(sender, e);
      }
    }
    
    internal void RaiseOnDSPSwitchStatus(object sender, __XComm_DSPSwitchStatusEvent e) {
      if ((this.DSPSwitchStatus != null)) {
        this.DSPSwitchStatus(sender, e);
      }
    }
    
    /// <summary>
    /// Raises ReadLogCassaforteEvent, which is separate from the ReadLogCassaforte methods.
    /// </summary>
    internal void RaiseOnReadLogCassaforteEvent(object sender, __XComm_ReadLogCassaforteEvent e) {
      if ((this.ReadLogCassaforteEvent != null)) {
        this.ReadLogCassaforteEvent(sender, e);
      }
    }
    
    internal void RaiseOnReadCardRecorder(object sender, __XComm_ReadCardRecorderEvent e) {
      if ((this.ReadCardRecorder != null)) {
        this.ReadCardRecorder(sender, e);
      }
    }
    
    internal void RaiseOnAdditionalData(object sender, __XComm_AdditionalDataEvent e) {
      if ((this.AdditionalData != null)) {
        this.AdditionalData(sender, e);
      }
    }
    
    /// <summary>
    /// Raises ReadDimmerEvent, distinct from the ReadDimmer method.
    /// </summary>
    internal void RaiseOnReadDimmerEvent(object sender, __XComm_ReadDimmerEvent e) {
      if ((this.ReadDimmerEvent != null)) {
        this.ReadDimmerEvent(sender, e);
      }
    }
    
    internal void RaiseOnElectronTerminate(object sender, __XComm_ElectronTerminateEvent e) {
      if ((this.ElectronTerminate != null)) {
        this.ElectronTerminate(sender, e);
      }
    }
    
    internal void RaiseOnReadCardTV(object sender, __XComm_ReadCardTVEvent e) {
      if ((this.ReadCardTV != null)) {
        this.ReadCardTV(sender, e);
      }
    }
    
    internal void RaiseOnRemovedCardTV(object sender, __XComm_RemovedCardTVEvent e) {
      if ((this.RemovedCardTV != null)) {
        this.RemovedCardTV(sender, e);
      }
    }
    
    internal void RaiseOnPlayerMsg(object sender, __XComm_PlayerMsgEvent e) {
      if ((this.PlayerMsg != null)) {
        this.PlayerMsg(sender, e);
      }
    }
    
    /// <summary>
    /// Forwards HPStatus; HPStatusFull and HPStatusAuxTermoReg use separate raise methods of the
    /// same shape.
    /// </summary>
    internal void RaiseOnHPStatus(object sender, __XComm_HPStatusEvent e) {
      if ((this.HPStatus != null)) {
        this.HPStatus(sender, e);
      }
    }
    
    internal void RaiseOnHPStatusFull(object sender, __XComm_HPStatusFullEvent e) {
      if ((this.HPStatusFull != null)) {
        this.HPStatusFull(sender, e);
      }
    }
    
    internal void RaiseOnHPReadLogCard(object sender, __XComm_HPReadLogCardEvent e) {
      if ((this.HPReadLogCard != null)) {
        this.HPReadLogCard(sender, e);
      }
    }
    
    internal void RaiseOnXCSmsStatus(object sender, __XComm_XCSmsStatusEvent e) {
      if ((this.XCSmsStatus != null)) {
        this.XCSmsStatus(sender, e);
      }
    }
    
    internal void RaiseOnMailMessage(object sender, __XComm_MailMessageEvent e) {
      if ((this.MailMessage != null)) {
        this.MailMessage(sender, e);
      }
    }
    
    internal void RaiseOnIRcode(object sender, __XComm_IRcodeEvent e) {
      if ((this.IRcode != null)) {
        this.IRcode(sender, e);
      }
    }
    
    /// <summary>
    /// Forwards Watchdog; SubWatchdogHotel is raised separately, further down.
    /// </summary>
    internal void RaiseOnWatchdog(object sender, __XComm_WatchdogEvent e) {
      if ((this.Watchdog != null)) {
        this.Watchdog(sender, e);
      }
    }
    
    internal void RaiseOnAutocut(object sender, __XComm_AutocutEvent e) {
      if ((this.Autocut != null)) {
        this.Autocut(sender, e);
      }
    }
    
    internal void RaiseOnStatusAux(object sender, __XComm_StatusAuxEvent e) {
      if ((this.StatusAux != null)) {
        this.StatusAux(sender, e);
      }
    }
    
    internal void RaiseOnSOSalarm(object sender, __XComm_SOSalarmEvent e) {
      if ((this.SOSalarm != null)) {
        this.SOSalarm(sender, e);
      }
    }
    
    internal void RaiseOnSubWatchdogHotel(object sender, __XComm_SubWatchdogHotelEvent e) {
      if ((this.SubWatchdogHotel != null)) {
        this.SubWatchdogHotel(sender, e);
      }
    }
    
    internal void RaiseOnHPStatusAuxTermoReg(object sender, __XComm_HPStatusAuxTermoRegEvent e) {
      if ((this.HPStatusAuxTermoReg != null)) {
        this.HPStatusAuxTermoReg(sender, e);
      }
    }
    
    /// <summary>
    /// Last raise method; like the others it only tests the event field for subscribers and invokes
    /// it with the same sender and arguments.
    /// </summary>
    internal void RaiseOnIntrusion(object sender, __XComm_IntrusionEvent e) {
      if ((this.Intrusion != null)) {
        this.Intrusion(sender, e);
      }
    }
  }
}
