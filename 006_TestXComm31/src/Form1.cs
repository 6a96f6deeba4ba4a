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
        [STAThread]
        public static void Main()
        {
            global::System.Windows.Forms.Application.Run(global::TestXComm31.My.MyProject.Forms.Form1);
        }

        [DebuggerNonUserCode()]
        public Form1()
        {
            FormClosed += Form1_FormClosed;
            Load += Form1_Load;
            lock(__ENCList) __ENCList.Add(new WeakReference(this));

            //This call is required by the Windows Form Designer.
            InitializeComponent();
        }
        //Form overrides dispose to clean up the component list.
        [DebuggerNonUserCode()]
        protected override void Dispose(bool Disposing)
        {
            if (Disposing)
            {
                if (components != null)
                    components.Dispose();
            }
            base.Dispose(Disposing);
        }
        private string LocPassW;
        private int CountCard;
        private int CountLog;
        private bool VeroFalso;
        private string ABS_Root;

        private static ArrayList __ENCList = new ArrayList();
        #region "Upgrade Support "
        private bool upgradeFlag;
        #endregion

        private IContainer components;
        public ToolTip ToolTip1;
        private CheckBox _sendslave;
        private TextBox _slave;
        private TextBox _master;
        private Button _Command18;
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

        public virtual Button Command18 {
            [DebuggerNonUserCode()]
            get => _Command18;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                if (_Command18 != null) {
                    _Command18.Click -= Command18_Click;
                }
                _Command18 = value;
                if (_Command18 != null) {
                    _Command18.Click += Command18_Click;
                }
            }
        }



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

        internal AxDrive_Xcomm.AxXComm XComm1 {
            [DebuggerNonUserCode()]
            get => _XComm1;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => _XComm1 = value;
        }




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

        public Timer Timer2 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => _Timer2;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = Timer2_Tick;
                if (_Timer2 != null) {
                    _Timer2.Tick -= obj;
                }
                _Timer2 = value;
                if (_Timer2 != null) {
                    _Timer2.Tick += obj;
                }
            }
        }
        private TextBox _IndCass;
        private Button _WriteCode;
        private Button _Command9;
        private Button _Command10;
        private Button _Command11;
        private Label _Shape3;
        private GroupBox _Frame2;
        private TextBox __Text_3;

        public TextBox _Text_3 {
            [DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            get => __Text_3;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                KeyEventHandler obj = Text3_KeyDown;
                if (__Text_3 != null) {
                    __Text_3.KeyDown -= obj;
                }
                __Text_3 = value;
                if (__Text_3 != null) {
                    __Text_3.KeyDown += obj;
                }
            }
        }

        private TextBox __Text_2;

        public TextBox _Text_2 {
            [DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            get => __Text_2;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                KeyEventHandler obj = Text3_KeyDown;
                if (__Text_2 != null) {
                    __Text_2.KeyDown -= obj;
                }
                __Text_2 = value;
                if (__Text_2 != null) {
                    __Text_2.KeyDown += obj;
                }
            }
        }

        private TextBox __Text_1;

        public TextBox _Text_1 {
            [DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            get => __Text_1;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                KeyEventHandler obj = Text3_KeyDown;
                if (__Text_1 != null) {
                    __Text_1.KeyDown -= obj;
                }
                __Text_1 = value;
                if (__Text_1 != null) {
                    __Text_1.KeyDown += obj;
                }
            }
        }

        private TextBox __Text_0;

        public TextBox _Text_0 {
            [DebuggerNonUserCode()]
            [MethodImpl(MethodImplOptions.Synchronized)]
            get => __Text_0;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                KeyEventHandler obj = Text3_KeyDown;
                if (__Text_0 != null) {
                    __Text_0.KeyDown -= obj;
                }
                __Text_0 = value;
                if (__Text_0 != null) {
                    __Text_0.KeyDown += obj;
                }
            }
        }
        private TextBox _Text5;
        private CheckBox _Check1;
        private Label __Label4_5;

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

        public Label _Label8_2 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __Label8_2;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => __Label8_2 = value;
        }

        private Label __Label8_1;

        public Label _Label8_1 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __Label8_1;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => __Label8_1 = value;
        }

        private Label __Label10_4;

        public Label _Label10_4 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __Label10_4;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => __Label10_4 = value;
        }

        private Label __TaskT_7;

        public Label _TaskT_7 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __TaskT_7;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => __TaskT_7 = value;
        }

        private Label __Label10_3;

        public Label _Label10_3 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __Label10_3;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => __Label10_3 = value;
        }

        private Label __TaskT_6;

        public Label _TaskT_6 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __TaskT_6;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => __TaskT_6 = value;
        }

        private Label __Label10_2;

        public Label _Label10_2 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __Label10_2;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => __Label10_2 = value;
        }

        private Label __TaskT_5;

        public Label _TaskT_5 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __TaskT_5;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => __TaskT_5 = value;
        }

        private Label __Label10_1;

        public Label _Label10_1 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __Label10_1;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => __Label10_1 = value;
        }

        private Label __TaskT_4;

        public Label _TaskT_4 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __TaskT_4;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => __TaskT_4 = value;
        }

        private Label __Label10_0;

        public Label _Label10_0 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __Label10_0;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => __Label10_0 = value;
        }

        private Label __TaskT_3;

        public Label _TaskT_3 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __TaskT_3;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => __TaskT_3 = value;
        }
        private Label _Label9;
        private Label __Label8_0;

        public Label _Label8_0 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __Label8_0;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => __Label8_0 = value;
        }

        private Label __TaskT_2;

        public Label _TaskT_2 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __TaskT_2;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => __TaskT_2 = value;
        }
        private Label __TaskT_0;

        public Label _TaskT_0 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __TaskT_0;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => __TaskT_0 = value;
        }

        private Label __TaskT_1;

        public Label _TaskT_1 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __TaskT_1;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => __TaskT_1 = value;
        }

        private Label __Label4_4;

        public Label _Label4_4 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __Label4_4;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => __Label4_4 = value;
        }
        private Label _Led3;
        private Label __Label4_3;

        public Label _Label4_3 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __Label4_3;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => __Label4_3 = value;
        }

        private Label _Led2;
        private Label __Label4_2;

        public Label _Label4_2 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __Label4_2;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => __Label4_2 = value;
        }

        private Label _Led1;
        private Label __Label4_1;

        public Label _Label4_1 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __Label4_1;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => __Label4_1 = value;
        }

        private Label __Label4_0;

        public Label _Label4_0 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __Label4_0;
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set => __Label4_0 = value;
        }
        private Label _Label3;
        private Label _Label2;
        private Label _Shape1;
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
        private ToolStripMenuItem _Capture_Renamed;
        private ToolStripMenuItem _Upper;
        private ToolStripMenuItem _Lower;
        private ToolStripMenuItem _Video;
        private ToolStripMenuItem __SetR9_0;
        public ToolStripMenuItem _SetR9_0 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __SetR9_0;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = _SetR9_0_Click;
                if (__SetR9_0 != null) {
                    __SetR9_0.Click -= obj;
                }
                __SetR9_0 = value;
                if (__SetR9_0 != null) {
                    __SetR9_0.Click += obj;
                }
            }
        }

        private ToolStripMenuItem __SetR9_1;

        public ToolStripMenuItem _SetR9_1 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __SetR9_1;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = _SetR9_1_Click;
                if (__SetR9_1 != null) {
                    __SetR9_1.Click -= obj;
                }
                __SetR9_1 = value;
                if (__SetR9_1 != null) {
                    __SetR9_1.Click += obj;
                }
            }
        }

        private ToolStripMenuItem __SetR9_2;

        public ToolStripMenuItem _SetR9_2 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __SetR9_2;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = _SetR9_2_Click;
                if (__SetR9_2 != null) {
                    __SetR9_2.Click -= obj;
                }
                __SetR9_2 = value;
                if (__SetR9_2 != null) {
                    __SetR9_2.Click += obj;
                }
            }
        }

        private ToolStripMenuItem __SetR9_3;

        public ToolStripMenuItem _SetR9_3 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __SetR9_3;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = _SetR9_3_Click;
                if (__SetR9_3 != null) {
                    __SetR9_3.Click -= obj;
                }
                __SetR9_3 = value;
                if (__SetR9_3 != null) {
                    __SetR9_3.Click += obj;
                }
            }
        }
        private ToolStripMenuItem _SendSMS;
        private ToolStripMenuItem __Mail_0;

        public ToolStripMenuItem _Mail_0 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __Mail_0;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = _Mail_0_Click;
                if (__Mail_0 != null) {
                    __Mail_0.Click -= obj;
                }
                __Mail_0 = value;
                if (__Mail_0 != null) {
                    __Mail_0.Click += obj;
                }
            }
        }

        private ToolStripMenuItem __Mail_1;

        public ToolStripMenuItem _Mail_1 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __Mail_1;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = _Mail_1_Click;
                if (__Mail_1 != null) {
                    __Mail_1.Click -= obj;
                }
                __Mail_1 = value;
                if (__Mail_1 != null) {
                    __Mail_1.Click += obj;
                }
            }
        }
        private ToolStripMenuItem _InternetMail;
        private ToolStripMenuItem _LedOff;
        private ToolStripMenuItem _LedON;
        private ToolStripMenuItem _FlashSlow;
        private ToolStripMenuItem _FlashFast;
        private ToolStripMenuItem _LedPRX;
        private ToolStripMenuItem __setRele_0;

        public ToolStripMenuItem _setRele_0 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __setRele_0;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = _setRele_0_Click;
                if (__setRele_0 != null) {
                    __setRele_0.Click -= obj;
                }
                __setRele_0 = value;
                if (__setRele_0 != null) {
                    __setRele_0.Click += obj;
                }
            }
        }

        private ToolStripMenuItem __setRele_1;

        public ToolStripMenuItem _setRele_1 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __setRele_1;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = _setRele_1_Click;
                if (__setRele_1 != null) {
                    __setRele_1.Click -= obj;
                }
                __setRele_1 = value;
                if (__setRele_1 != null) {
                    __setRele_1.Click += obj;
                }
            }
        }

        private ToolStripMenuItem __setRele_2;

        public ToolStripMenuItem _setRele_2 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __setRele_2;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = _setRele_2_Click;
                if (__setRele_2 != null) {
                    __setRele_2.Click -= obj;
                }
                __setRele_2 = value;
                if (__setRele_2 != null) {
                    __setRele_2.Click += obj;
                }
            }
        }
        private ToolStripMenuItem _Setoutprx;
        private ToolStripMenuItem _SetLed;
        private ToolStripMenuItem __Righe4_0;

        public ToolStripMenuItem _Righe4_0 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __Righe4_0;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = _Righe4_0_Click;
                if (__Righe4_0 != null) {
                    __Righe4_0.Click -= obj;
                }
                __Righe4_0 = value;
                if (__Righe4_0 != null) {
                    __Righe4_0.Click += obj;
                }
            }
        }

        private ToolStripMenuItem __Righe4_1;

        public ToolStripMenuItem _Righe4_1 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __Righe4_1;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = _Righe4_1_Click;
                if (__Righe4_1 != null) {
                    __Righe4_1.Click -= obj;
                }
                __Righe4_1 = value;
                if (__Righe4_1 != null) {
                    __Righe4_1.Click += obj;
                }
            }
        }

        private ToolStripMenuItem __Righe4_2;

        public ToolStripMenuItem _Righe4_2 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __Righe4_2;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = _Righe4_2_Click;
                if (__Righe4_2 != null) {
                    __Righe4_2.Click -= obj;
                }
                __Righe4_2 = value;
                if (__Righe4_2 != null) {
                    __Righe4_2.Click += obj;
                }
            }
        }

        private ToolStripMenuItem __Righe4_3;

        public ToolStripMenuItem _Righe4_3 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __Righe4_3;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = _Righe4_3_Click;
                if (__Righe4_3 != null) {
                    __Righe4_3.Click -= obj;
                }
                __Righe4_3 = value;
                if (__Righe4_3 != null) {
                    __Righe4_3.Click += obj;
                }
            }
        }

        private ToolStripMenuItem __Righe4_4;

        public ToolStripMenuItem _Righe4_4 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __Righe4_4;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = _Righe4_4_Click;
                if (__Righe4_4 != null) {
                    __Righe4_4.Click -= obj;
                }
                __Righe4_4 = value;
                if (__Righe4_4 != null) {
                    __Righe4_4.Click += obj;
                }
            }
        }

        private ToolStripMenuItem __Righe4_5;

        public ToolStripMenuItem _Righe4_5 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __Righe4_5;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = _Righe4_5_Click;
                if (__Righe4_5 != null) {
                    __Righe4_5.Click -= obj;
                }
                __Righe4_5 = value;
                if (__Righe4_5 != null) {
                    __Righe4_5.Click += obj;
                }
            }
        }

        private ToolStripMenuItem __Righe4_6;

        public ToolStripMenuItem _Righe4_6 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __Righe4_6;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = _Righe4_6_Click;
                if (__Righe4_6 != null) {
                    __Righe4_6.Click -= obj;
                }
                __Righe4_6 = value;
                if (__Righe4_6 != null) {
                    __Righe4_6.Click += obj;
                }
            }
        }

        private ToolStripMenuItem __Righe4_7;

        public ToolStripMenuItem _Righe4_7 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __Righe4_7;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = _Righe4_7_Click;
                if (__Righe4_7 != null) {
                    __Righe4_7.Click -= obj;
                }
                __Righe4_7 = value;
                if (__Righe4_7 != null) {
                    __Righe4_7.Click += obj;
                }
            }
        }

        private ToolStripMenuItem __Righe4_8;

        public ToolStripMenuItem _Righe4_8 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __Righe4_8;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = _Righe4_8_Click;
                if (__Righe4_8 != null) {
                    __Righe4_8.Click -= obj;
                }
                __Righe4_8 = value;
                if (__Righe4_8 != null) {
                    __Righe4_8.Click += obj;
                }
            }
        }

        private ToolStripMenuItem __Buzzer_0;

        public ToolStripMenuItem _Buzzer_0 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __Buzzer_0;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = _Buzzer_0_Click;
                if (__Buzzer_0 != null) {
                    __Buzzer_0.Click -= obj;
                }
                __Buzzer_0 = value;
                if (__Buzzer_0 != null) {
                    __Buzzer_0.Click += obj;
                }
            }
        }

        private ToolStripMenuItem __Buzzer_1;

        public ToolStripMenuItem _Buzzer_1 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __Buzzer_1;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = _Buzzer_1_Click;
                if (__Buzzer_1 != null) {
                    __Buzzer_1.Click -= obj;
                }
                __Buzzer_1 = value;
                if (__Buzzer_1 != null) {
                    __Buzzer_1.Click += obj;
                }
            }
        }

        private ToolStripMenuItem __Buzzer_2;

        public ToolStripMenuItem _Buzzer_2 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __Buzzer_2;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = _Buzzer_2_Click;
                if (__Buzzer_2 != null) {
                    __Buzzer_2.Click -= obj;
                }
                __Buzzer_2 = value;
                if (__Buzzer_2 != null) {
                    __Buzzer_2.Click += obj;
                }
            }
        }
        private ToolStripMenuItem _Buzz;
        private ToolStripMenuItem __BackLight_0;

        public ToolStripMenuItem _BackLight_0 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __BackLight_0;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = _BackLight_0_Click;
                if (__BackLight_0 != null) {
                    __BackLight_0.Click -= obj;
                }
                __BackLight_0 = value;
                if (__BackLight_0 != null) {
                    __BackLight_0.Click += obj;
                }
            }
        }

        private ToolStripMenuItem __BackLight_1;

        public ToolStripMenuItem _BackLight_1 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __BackLight_1;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = _BackLight_1_Click;
                if (__BackLight_1 != null) {
                    __BackLight_1.Click -= obj;
                }
                __BackLight_1 = value;
                if (__BackLight_1 != null) {
                    __BackLight_1.Click += obj;
                }
            }
        }

        private ToolStripMenuItem __BackLight_2;

        public ToolStripMenuItem _BackLight_2 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __BackLight_2;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = _BackLight_2_Click;
                if (__BackLight_2 != null) {
                    __BackLight_2.Click -= obj;
                }
                __BackLight_2 = value;
                if (__BackLight_2 != null) {
                    __BackLight_2.Click += obj;
                }
            }
        }
        private ToolStripMenuItem _Back;
        private ToolStripMenuItem _DSP;
        private ToolStripMenuItem _ArchivioLog;
        private ToolStripMenuItem _ReadLog;
        private ToolStripMenuItem _CassForT;
        private ToolStripMenuItem __dimmerx_0;

        public ToolStripMenuItem _dimmerx_0 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __dimmerx_0;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = _dimmerx_0_Click;
                if (__dimmerx_0 != null) {
                    __dimmerx_0.Click -= obj;
                }
                __dimmerx_0 = value;
                if (__dimmerx_0 != null) {
                    __dimmerx_0.Click += obj;
                }
            }
        }

        private ToolStripMenuItem __dimmerx_1;

        public ToolStripMenuItem _dimmerx_1 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __dimmerx_1;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = _dimmerx_1_Click;
                if (__dimmerx_1 != null) {
                    __dimmerx_1.Click -= obj;
                }
                __dimmerx_1 = value;
                if (__dimmerx_1 != null) {
                    __dimmerx_1.Click += obj;
                }
            }
        }

        private ToolStripMenuItem __dimmerx_2;

        public ToolStripMenuItem _dimmerx_2 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __dimmerx_2;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = _dimmerx_2_Click;
                if (__dimmerx_2 != null) {
                    __dimmerx_2.Click -= obj;
                }
                __dimmerx_2 = value;
                if (__dimmerx_2 != null) {
                    __dimmerx_2.Click += obj;
                }
            }
        }

        private ToolStripMenuItem __dimmerx_3;

        public ToolStripMenuItem _dimmerx_3 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __dimmerx_3;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = _dimmerx_3_Click;
                if (__dimmerx_3 != null) {
                    __dimmerx_3.Click -= obj;
                }
                __dimmerx_3 = value;
                if (__dimmerx_3 != null) {
                    __dimmerx_3.Click += obj;
                }
            }
        }

        private ToolStripMenuItem __dimmerx_4;

        public ToolStripMenuItem _dimmerx_4 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __dimmerx_4;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = _dimmerx_4_Click;
                if (__dimmerx_4 != null) {
                    __dimmerx_4.Click -= obj;
                }
                __dimmerx_4 = value;
                if (__dimmerx_4 != null) {
                    __dimmerx_4.Click += obj;
                }
            }
        }

        private ToolStripMenuItem __dimmerx_5;

        public ToolStripMenuItem _dimmerx_5 {
            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            get => __dimmerx_5;

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set {
                EventHandler obj = _dimmerx_5_Click;
                if (__dimmerx_5 != null) {
                    __dimmerx_5.Click -= obj;
                }
                __dimmerx_5 = value;
                if (__dimmerx_5 != null) {
                    __dimmerx_5.Click += obj;
                }
            }
        }
        private ToolStripMenuItem _dimmer;
        private ToolStripMenuItem _StartSrv;
        private ToolStripMenuItem _StartWS;
        private MenuStrip _MainMenu1;
    }
}
