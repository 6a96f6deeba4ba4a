/*
 * Hosts a COM control in Windows Forms and passes calls and events across it. AttachInterfaces
 * stores the control's _XComm interface in ocx. Each public method checks ocx and hands its
 * arguments straight through, so ref arguments come back as the control leaves them. CreateSink
 * needs ocx already set: it connects an AxXCommEventMulticaster to the control's __XComm event
 * interface through a connection-point cookie, which DetachSink later disconnects. Four internal
 * Raise methods fire the four public events, whose data travel in the small argument classes at
 * the end.
 */
namespace AxXC_NET {
  
  
  /// <summary>
  /// Windows Forms wrapper of the ActiveX control 'XC_NET.XComm', the same generated kind as
  /// AxDrive_Xcomm.AxXComm, with the members that XC_Class.XCommNet uses. The control's class id is
  /// not in the tree; this one is the project's own, and the constructor passes the same value.
  /// </summary>
  [System.ComponentModel.DesignTimeVisibleAttribute(true), System.ComponentModel.DefaultEvent("XCommRX"), System.Windows.Forms.AxHost.ClsidAttribute("{7a9c9e35-565d-449b-8729-2645d54ab964}")]
  public class AxXComm : System.Windows.Forms.AxHost {
    
    /// <summary>
    /// Null until AttachInterfaces casts the hosted control. While it is null, every wrapper method
    /// throws InvalidActiveXStateException instead of calling through.
    /// </summary>
    private XC_NET._XComm ocx;
    
    private AxXCommEventMulticaster eventMulticaster;
    
    /// <summary>
    /// Set by CreateSink and used by DetachSink to end the event connection.
    /// </summary>
    private System.Windows.Forms.AxHost.ConnectionPointCookie cookie;
    
    public AxXComm() : 
        base("7a9c9e35-565d-449b-8729-2645d54ab964") {
    }
    
    public event __XComm_XCommRXEventHandler XCommRX;
    
    public event System.EventHandler XServerFault;
    
    public event __XComm_ReadCardRecorderEventHandler ReadCardRecorder;
    
    public event __XComm_AdditionalDataEventHandler AdditionalData;
    
    /// <summary>
    /// Like every wrapper below, this turns a missing control into InvalidActiveXStateException
    /// naming the method, and otherwise returns the control's result unchanged.
    /// </summary>
    public virtual bool ConnectSRV() {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ConnectSRV", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.ConnectSRV();
    }
    
    public virtual bool ConnectWS() {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ConnectWS", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.ConnectWS();
    }
    
    public virtual void ReadLogCard(int vAddress, ref int srv) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ReadLogCard", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.ReadLogCard(vAddress, ref srv);
    }
    
    /// <summary>
    /// Only address goes in by value. After the call, ind, srv, value and code hold whatever the
    /// control wrote, so callers must read them from their variables, not from the values they
    /// passed in.
    /// </summary>
    public virtual bool OH(short address, ref short ind, ref short srv, ref string value, ref string code) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OH", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.OH(address, ref ind, ref srv, ref value, ref code);
    }
    
    public virtual bool DOH(short address, ref short ind, ref short srv, ref string value, ref string code) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DOH", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.DOH(address, ref ind, ref srv, ref value, ref code);
    }
    
    public virtual void CommandScene(string value, ref short ind, ref short srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CommandScene", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.CommandScene(value, ref ind, ref srv, ref pwr);
    }
    
    public virtual void StartServer() {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("StartServer", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.StartServer();
    }
    
    public virtual void StartWorkstation() {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("StartWorkstation", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.StartWorkstation();
    }
    
    /// <summary>
    /// registry is the only by-value string. The other five strings are ref, and the answer is the
    /// returned string.
    /// </summary>
    public virtual string XML(string registry, ref string root, ref string key, ref string section, ref string nameValue, ref string value) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("XML", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      return this.ocx.XML(registry, ref root, ref key, ref section, ref nameValue, ref value);
    }
    
    public virtual void HP_SetOnOff(short master, ref short node, ref short onOff, ref short ind, ref short srv, ref string pwr) {
      if ((this.ocx == null)) {
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("HP_SetOnOff", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      }
      this.ocx.HP_SetOnOff(master, ref node, ref onOff, ref ind, ref srv, ref pwr);
    }
    
    /// <summary>
    /// Any exception here is swallowed and leaves cookie null with no connection made. The cookie
    /// is built on ocx, so AttachInterfaces must have set it first.
    /// </summary>
    protected override void CreateSink() {
      try {
        this.eventMulticaster = new AxXCommEventMulticaster(this);
        this.cookie = new System.Windows.Forms.AxHost.ConnectionPointCookie(this.ocx, this.eventMulticaster, typeof(XC_NET.__XComm));
      }
      catch (System.Exception ) {
      }
    }
    
    /// <summary>
    /// Failures of Disconnect, including a cookie that CreateSink never set, are caught and
    /// ignored.
    /// </summary>
    protected override void DetachSink() {
      try {
        this.cookie.Disconnect();
      }
      catch (System.Exception ) {
      }
    }
    
    /// <summary>
    /// If the object from GetOcx does not implement _XComm, the cast throws. The exception is
    /// dropped and ocx stays null.
    /// </summary>
    protected override void AttachInterfaces() {
      try {
        this.ocx = ((XC_NET._XComm)(this.GetOcx()));
      }
      catch (System.Exception ) {
      }
    }
    
    /// <summary>
    /// Internal, so only code in this assembly can raise the event. With no subscribers the call
    /// does nothing. Every handler receives the same e, so a field changed by one handler is seen
    /// by the next.
    /// </summary>
    internal void RaiseOnXCommRX(object sender, __XComm_XCommRXEvent e) {
      if ((this.XCommRX != null)) {
        this.XCommRX(sender, e);
      }
    }
    
    internal void RaiseOnXServerFault(object sender, System.EventArgs e) {
      if ((this.XServerFault != null)) {
        this.XServerFault(sender, e);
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
  }
  
  public delegate void __XComm_XCommRXEventHandler(object sender, __XComm_XCommRXEvent e);
  
  /// <summary>
  /// Carries the XCommRX data in public, writable fields. The constructor stores its arguments
  /// without checks.
  /// </summary>
  public class __XComm_XCommRXEvent {
    
    public string msg;
    
    public int code;
    
    public short srv;
    
    public int xSCode;
    
    public __XComm_XCommRXEvent(string msg, int code, short srv, int xSCode) {
      this.msg = msg;
      this.code = code;
      this.srv = srv;
      this.xSCode = xSCode;
    }
  }
  
  public delegate void __XComm_ReadCardRecorderEventHandler(object sender, __XComm_ReadCardRecorderEvent e);
  
  /// <summary>
  /// The same pattern for ReadCardRecorder. dateScad and hourScad stay strings, so no date or time
  /// parsing or checking happens here.
  /// </summary>
  public class __XComm_ReadCardRecorderEvent {
    
    public int codeImp;
    
    public int cardNum;
    
    public short level;
    
    public string dateScad;
    
    public string hourScad;
    
    public __XComm_ReadCardRecorderEvent(int codeImp, int cardNum, short level, string dateScad, string hourScad) {
      this.codeImp = codeImp;
      this.cardNum = cardNum;
      this.level = level;
      this.dateScad = dateScad;
      this.hourScad = hourScad;
    }
  }
  
  public delegate void __XComm_AdditionalDataEventHandler(object sender, __XComm_AdditionalDataEvent e);
  
  /// <summary>
  /// Holds code plus five strings, data1 to data5, filled by position. A constructor call that
  /// swaps two string arguments still compiles and puts the text in the wrong fields.
  /// </summary>
  public class __XComm_AdditionalDataEvent {
    
    public int code;
    
    public string data1;
    
    public string data2;
    
    public string data3;
    
    public string data4;
    
    public string data5;
    
    public __XComm_AdditionalDataEvent(int code, string data1, string data2, string data3, string data4, string data5) {
      this.code = code;
      this.data1 = data1;
      this.data2 = data2;
      this.data3 = data3;
      this.data4 = data4;
      this.data5 = data5;
    }
  }
}
