/*
 * Holds the main Windows Forms window of the program and the entry point that shows it. Main runs
 * the message loop on the shared default instance of Form1. The constructor subscribes to Load and
 * FormClosed, records the instance weakly in a static list and then builds the controls. Each
 * control lives in a private backing field behind a wrapper property. For the buttons, Timer2 and
 * the four _Text_ boxes, the property setter moves the event subscription to whatever control is
 * assigned, so handlers always follow the control the property holds. Form2 reaches the AxXComm
 * control kept here through this same default instance for every device call.
 */
namespace TestXComm31
{
    using Drive_Xcomm;
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.Compatibility.VB6;
    using Microsoft.VisualBasic.CompilerServices;
    using System;
    using System.Collections;
    using System.ComponentModel;
    using System.Diagnostics;
    using System.Runtime.CompilerServices;
    using System.Windows.Forms;

    [Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    internal partial class Form1 : System.Windows.Forms.Form
    {
        /// <summary>
        /// STAThread puts the entry thread in a single-threaded apartment, which Windows Forms and
        /// the hosted AxXComm control need for clipboard, drag-and-drop and COM calls.
        /// </summary>
        [STAThread]
        public static void Main()
        {
            // Runs the default instance from My.MyProject.Forms instead of constructing a new
            // Form1, so the window on screen is the same object Form2 later reaches through
            // My.MyProject.Forms.Form1. Closing this window makes Application.Run return and ends
            // the program.
            global::System.Windows.Forms.Application.Run(global::TestXComm31.My.MyProject.Forms.Form1);
        }

        [DebuggerNonUserCode()]
        public Form1()
        {
            // The Load and FormClosed handlers are attached before InitializeComponent. Load
            // itself only fires when the form is first shown, after the constructor has returned,
            // so by then the controls built below already exist.
            FormClosed += Form1_FormClosed;
            Load += Form1_Load;
            // Adds a weak reference to this instance to the static __ENCList, so being listed does
            // not keep a closed form alive. The lock is needed because the list is static and
            // shared by every Form1 instance, including ones created on different threads.
            lock(__ENCList) __ENCList.Add(new WeakReference(this));

            //This call is required by the Windows Form Designer.
            InitializeComponent();
        }
        //Form overrides dispose to clean up the component list.
        [DebuggerNonUserCode()]
        protected override void Dispose(bool Disposing)
        {
            // Disposing is true only on an explicit Dispose call. Managed components are released
            // only then, because during finalization the objects they refer to may already have
            // been collected.
            if (Disposing)
            {
                // components stays null when the designer placed nothing in the container, so the
                // check avoids a NullReferenceException on forms without such components.
                if (components != null)
                    components.Dispose();
            }
            // The base call runs for both true and false, so the window handle and child controls
            // owned by Form are always released, whichever path led here.
            base.Dispose(Disposing);
        }
        private string LocPassW;
        private int CountCard;
        private int CountLog;
        private bool VeroFalso;
        private string ABS_Root;

        /// <summary>
        /// One list for the whole class, created once when the type is initialised; entries are
        /// WeakReference objects, so reading a target later can give null once its form has been
        /// collected.
        /// </summary>
        private static ArrayList __ENCList = new ArrayList();
        #region "Upgrade Support "
        private bool upgradeFlag;
        #endregion

        /// <summary>
        /// Container of designer components that Dispose(true) disposes as a group; the controls in
        /// the fields below are released through the form's own control collection instead.
        /// </summary>
        private IContainer components;
        public ToolTip ToolTip1;
        private CheckBox _sendslave;
        private TextBox _slave;
        private TextBox _master;
        private Button _Command18;
        /// <summary>
        /// sendslave, slave and master are plain wrappers: the getter returns the field, and the
        /// setter only swaps it with no event wiring. Synchronized on the setter locks this form
        /// instance for the length of the assignment.
        /// </summary>
        public virtual CheckBox sendslave {
            [DebuggerNonUserCode()]
            get => _sendslave;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => _sendslave = value;
        }

        public virtual TextBox slave {
            [DebuggerNonUserCode()]
            get => _slave;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => _slave = value;
        }

        public virtual TextBox master {
            [DebuggerNonUserCode()]
            get => _master;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => _master = value;
        }

        /// <summary>
        /// Command18's setter first detaches Command18_Click from the button it held, then stores
        /// the new button and attaches the handler to it. This way reassigning never leaves the
        /// handler on an old button and never subscribes twice, and assigning null only detaches.
        /// Command12 to Command17, Command8 and Timer2 follow the same sequence.
        /// </summary>
        public virtual Button Command18 {
            [DebuggerNonUserCode()]
            get => _Command18;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                // The old value is checked for null because the first assignment, during
                // InitializeComponent, finds the field still empty.
                if (_Command18 != null) {
                    _Command18.Click -= Command18_Click;
                }
                _Command18 = value;
                if (_Command18 != null) {
                    _Command18.Click += Command18_Click;
                }
            }
        }



        /// <summary>
        /// AxXComm instance from the AxDrive_Xcomm namespace; Form2's handlers and the stress timer
        /// make all their device calls on this one control through the default Form1 instance, so
        /// those calls share one control and are not spread across separate connections.
        /// </summary>
        private AxDrive_Xcomm.AxXComm _XComm1;
        private TextBox _Txt_Key;
        private TextBox _Txt_XML;
        private Button _Command17;
        private Button _Command16;
        private Button _Command15;
        private Button _Command14;
        private Button _Command13;
        private Button _Command8;
        private Button _Command12;
        private Timer _Timer2;




        /// <summary>
        /// Txt_Key and Txt_XML are Synchronized in the getter as well as the setter, unlike
        /// sendslave, so a read waits for any assignment running on another thread. Both lock on
        /// this same form instance.
        /// </summary>
        public TextBox Txt_Key {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => _Txt_Key;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => _Txt_Key = value;
        }

        public TextBox Txt_XML {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => _Txt_XML;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => _Txt_XML = value;
        }

        /// <summary>
        /// Same detach, store, attach sequence as Command18, here for Command17_Click; Command16
        /// down to Command12 repeat it with their own handlers.
        /// </summary>
        public Button Command17 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => _Command17;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                if (_Command17 != null) {
                    _Command17.Click -= Command17_Click;
                }
                _Command17 = value;
                if (_Command17 != null) {
                    _Command17.Click += Command17_Click;
                }
            }
        }

        public Button Command16 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => _Command16;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                if (_Command16 != null) {
                    _Command16.Click -= Command16_Click;
                }
                _Command16 = value;
                if (_Command16 != null) {
                    _Command16.Click += Command16_Click;
                }
            }
        }

        public Button Command15 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => _Command15;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                if (_Command15 != null) {
                    _Command15.Click -= Command15_Click;
                }
                _Command15 = value;
                if (_Command15 != null) {
                    _Command15.Click += Command15_Click;
                }
            }
        }

        public Button Command14 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => _Command14;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                if (_Command14 != null) {
                    _Command14.Click -= Command14_Click;
                }
                _Command14 = value;
                if (_Command14 != null) {
                    _Command14.Click += Command14_Click;
                }
            }
        }

        public Button Command13 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => _Command13;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                if (_Command13 != null) {
                    _Command13.Click -= Command13_Click;
                }
                _Command13 = value;
                if (_Command13 != null) {
                    _Command13.Click += Command13_Click;
                }
            }
        }

        public Button Command8 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => _Command8;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                if (_Command8 != null) {
                    _Command8.Click -= Command8_Click;
                }
                _Command8 = value;
                if (_Command8 != null) {
                    _Command8.Click += Command8_Click;
                }
            }
        }

        public Button Command12 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => _Command12;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                if (_Command12 != null) {
                    _Command12.Click -= Command12_Click;
                }
                _Command12 = value;
                if (_Command12 != null) {
                    _Command12.Click += Command12_Click;
                }
            }
        }

        /// <summary>
        /// Timer2 uses the button pattern for the Tick event instead of Click. Timer2_Tick
        /// therefore runs only for the timer currently held here, and only while that timer is
        /// enabled.
        /// </summary>
        public Timer Timer2 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => _Timer2;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                if (_Timer2 != null) {
                    _Timer2.Tick -= Timer2_Tick;
                }
                _Timer2 = value;
                if (_Timer2 != null) {
                    _Timer2.Tick += Timer2_Tick;
                }
            }
        }
        /// <summary>
        /// Plain backing fields with no wrapper properties here; assigning them directly wires no
        /// events.
        /// </summary>
        private TextBox _IndCass;
        private Button _WriteCode;
        private Button _Command9;
        private Button _Command10;
        private Button _Command11;
        private Label _Shape3;
        private GroupBox _Frame2;
        /// <summary>
        /// The double underscore keeps this backing field distinct from its public wrapper _Text_3,
        /// which already uses the single-underscore name.
        /// </summary>
        private TextBox __Text_3;

        /// <summary>
        /// _Text_3, _Text_2, _Text_1 and _Text_0 all route KeyDown to the single Text3_KeyDown
        /// handler, so one method receives key presses from all four boxes; its sender argument
        /// identifies which box raised the event.
        /// </summary>
        public TextBox _Text_3 {
            [DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            get => __Text_3;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                if (__Text_3 != null) {
                    __Text_3.KeyDown -= Text3_KeyDown;
                }
                __Text_3 = value;
                if (__Text_3 != null) {
                    __Text_3.KeyDown += Text3_KeyDown;
                }
            }
        }

        private TextBox __Text_2;

        /// <summary>
        /// Also wired to Text3_KeyDown, not to a handler of its own, so changing Text3_KeyDown
        /// changes key handling for this box too.
        /// </summary>
        public TextBox _Text_2 {
            [DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            get => __Text_2;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                if (__Text_2 != null) {
                    __Text_2.KeyDown -= Text3_KeyDown;
                }
                __Text_2 = value;
                if (__Text_2 != null) {
                    __Text_2.KeyDown += Text3_KeyDown;
                }
            }
        }

        private TextBox __Text_1;

        /// <summary>
        /// Same shared Text3_KeyDown wiring; the setter removes it from the old box first, so
        /// swapping boxes does not leave key presses going to the handler twice.
        /// </summary>
        public TextBox _Text_1 {
            [DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            get => __Text_1;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                if (__Text_1 != null) {
                    __Text_1.KeyDown -= Text3_KeyDown;
                }
                __Text_1 = value;
                if (__Text_1 != null) {
                    __Text_1.KeyDown += Text3_KeyDown;
                }
            }
        }

        private TextBox __Text_0;

        /// <summary>
        /// Fourth box on the shared Text3_KeyDown handler; assigning null detaches it and leaves
        /// the other three boxes unaffected.
        /// </summary>
        public TextBox _Text_0 {
            [DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            get => __Text_0;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                if (__Text_0 != null) {
                    __Text_0.KeyDown -= Text3_KeyDown;
                }
                __Text_0 = value;
                if (__Text_0 != null) {
                    __Text_0.KeyDown += Text3_KeyDown;
                }
            }
        }
        private TextBox _Text5;
        private CheckBox _Check1;
        private Label __Label4_5;

        /// <summary>
        /// _Label4_5 and _LblF_0 to _LblF_3 only expose their labels; their setters wire no events,
        /// so replacing one of these labels needs no handler bookkeeping.
        /// </summary>
        public Label _Label4_5 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __Label4_5;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => __Label4_5 = value;
        }

        private Label _Label1;
        private Label _Label5;
        private Label _Label6;
        /// <summary>
        /// The numbered label fields from here down are reached individually through their own
        /// properties, while the LabelArray fields further down group labels under a common stem.
        /// </summary>
        private Label __LblF_3;

        public Label _LblF_3 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __LblF_3;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => __LblF_3 = value;
        }

        private Label __LblF_2;

        public Label _LblF_2 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __LblF_2;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => __LblF_2 = value;
        }

        private Label __LblF_1;

        public Label _LblF_1 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __LblF_1;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => __LblF_1 = value;
        }

        private Label __LblF_0;

        public Label _LblF_0 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __LblF_0;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => __LblF_0 = value;
        }
        private Label _Label7;
        private Label _Shape2;
        private GroupBox _Frame1;
        private Button _Command7;
        private TextBox _NumInput;
        private Button _Command6;
        private Button _Command5;
        private Button _Command4;
        /// <summary>
        /// Timer1 has no wrapper property in this class, so no Tick handler is wired through a
        /// setter the way Timer2's is.
        /// </summary>
        private Timer _Timer1;
        private Button _Command3;
        private TextBox _Text4;
        private TextBox _Text3;
        private TextBox _Text2;
        private ListBox _List1;
        private TextBox _Text1;
        private Button _Command2;
        private Button _Command1;
        private Label __Label8_2;

        private Label __Label8_1;

        private Label __Label10_4;

        private Label __TaskT_7;

        private Label __Label10_3;

        private Label __TaskT_6;

        private Label __Label10_2;

        private Label __TaskT_5;

        private Label __Label10_1;

        private Label __TaskT_4;

        private Label __Label10_0;

        private Label __TaskT_3;

        private Label _Label9;
        private Label __Label8_0;

        private Label __TaskT_2;

        private Label __TaskT_0;

        private Label __TaskT_1;

        private Label __Label4_4;

        private Label _Led3;
        private Label __Label4_3;

        private Label _Led2;
        private Label __Label4_2;

        private Label _Led1;
        private Label __Label4_1;

        private Label __Label4_0;

        private Label _Label3;
        private Label _Label2;
        private Label _Shape1;
        /// <summary>
        /// LabelArray, TextBoxArray and ToolStripMenuItemArray come from
        /// Microsoft.VisualBasic.Compatibility.VB6 and address a group of controls by a numeric
        /// index. Stems such as _SetR9, _Righe4 or _Label4 match the numbered single-control fields
        /// like __SetR9_0 or __Righe4_8 that sit beside them.
        /// </summary>
        private ToolStripMenuItemArray _BackLight;
        private ToolStripMenuItemArray _Buzzer;
        private LabelArray _Label10;
        private LabelArray _Label4;
        private LabelArray _Label8;
        private LabelArray _LblF;
        private ToolStripMenuItemArray _Mail;
        private ToolStripMenuItemArray _Righe4;
        private ToolStripMenuItemArray _SetR9;
        private LabelArray _TaskT;
        /// <summary>
        /// _Text_Renamed carries a suffix so its name does not clash with the Text property that
        /// Form inherits.
        /// </summary>
        private TextBoxArray _Text_Renamed;
        private ToolStripMenuItemArray _dimmerx;
        private ToolStripMenuItemArray _setRele;
        private ToolStripMenuItem _TXData;
        private ToolStripMenuItem _Rete;
        private ToolStripMenuItem _LocMessage;
        private ToolStripMenuItem _NetMessage;
        private ToolStripMenuItem _Speech;
        private ToolStripMenuItem _ChangeConnection;
        private ToolStripMenuItem _Passw;
        private ToolStripMenuItem _NumTrans;
        private ToolStripMenuItem _ReadTrans;
        private ToolStripMenuItem _Deletetrans;
        private ToolStripMenuItem _AuxMem;
        private ToolStripMenuItem _Photo;
        private ToolStripMenuItem _PhotoWS;
        private ToolStripMenuItem _FrameCap;
        /// <summary>
        /// _Capture_Renamed likewise carries a suffix so it does not clash with the Capture
        /// property Form inherits from Control.
        /// </summary>
        private ToolStripMenuItem _Capture_Renamed;
        private ToolStripMenuItem _Upper;
        private ToolStripMenuItem _Lower;
        private ToolStripMenuItem _Video;
        private ToolStripMenuItem __SetR9_0;
        private ToolStripMenuItem __SetR9_1;

        private ToolStripMenuItem __SetR9_2;

        private ToolStripMenuItem __SetR9_3;

        private ToolStripMenuItem _SendSMS;
        private ToolStripMenuItem __Mail_0;

        private ToolStripMenuItem __Mail_1;

        private ToolStripMenuItem _InternetMail;
        private ToolStripMenuItem _LedOff;
        private ToolStripMenuItem _LedON;
        private ToolStripMenuItem _FlashSlow;
        private ToolStripMenuItem _FlashFast;
        private ToolStripMenuItem _LedPRX;
        private ToolStripMenuItem __setRele_0;

        private ToolStripMenuItem __setRele_1;

        private ToolStripMenuItem __setRele_2;

        private ToolStripMenuItem _Setoutprx;
        private ToolStripMenuItem _SetLed;
        private ToolStripMenuItem __Righe4_0;

        private ToolStripMenuItem __Righe4_1;

        private ToolStripMenuItem __Righe4_2;

        private ToolStripMenuItem __Righe4_3;

        private ToolStripMenuItem __Righe4_4;

        private ToolStripMenuItem __Righe4_5;

        private ToolStripMenuItem __Righe4_6;

        private ToolStripMenuItem __Righe4_7;

        private ToolStripMenuItem __Righe4_8;

        private ToolStripMenuItem __Buzzer_0;

        private ToolStripMenuItem __Buzzer_1;

        private ToolStripMenuItem __Buzzer_2;

        private ToolStripMenuItem _Buzz;
        private ToolStripMenuItem __BackLight_0;

        private ToolStripMenuItem __BackLight_1;

        private ToolStripMenuItem __BackLight_2;

        private ToolStripMenuItem _Back;
        private ToolStripMenuItem _DSP;
        private ToolStripMenuItem _ArchivioLog;
        private ToolStripMenuItem _ReadLog;
        private ToolStripMenuItem _CassForT;
        private ToolStripMenuItem __dimmerx_0;

        private ToolStripMenuItem __dimmerx_1;

        private ToolStripMenuItem __dimmerx_2;

        private ToolStripMenuItem __dimmerx_3;

        private ToolStripMenuItem __dimmerx_4;

        private ToolStripMenuItem __dimmerx_5;

        private ToolStripMenuItem _dimmer;
        private ToolStripMenuItem _StartSrv;
        private ToolStripMenuItem _StartWS;
        private MenuStrip _MainMenu1;
    }
}
