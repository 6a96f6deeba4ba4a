/*
 * A Windows Forms window that writes card data through the XComm ActiveX control owned by Form1's
 * default instance and keeps a message list that the user can clear. InitializeComponent fills the
 * entry text boxes with default values. It also groups three checkboxes into a VB6 CheckBoxArray
 * at indexes 5, 6 and 7, and eight labels into a LabelArray at indexes 0 to 7. Assigning Command2
 * and Command3 through their property setters is what attaches their handlers. Each time the
 * window is activated it sends SysCnf and ReadCard to the control. Pressing the register button
 * packs the checkbox states into a three-character string, parses the text boxes, calls WriteCard
 * and copies the returned expiry date and time back into their boxes.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
namespace TestXComm31
{
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
	internal class Form3 : System.Windows.Forms.Form
	{
		/// <summary>
		/// One static list is shared by all Form3 instances, so adds to it are locked on SyncRoot.
		/// The constructor adds a WeakReference for each new form, and a weak reference does not
		/// stop the form from being garbage collected while it is listed.
		/// </summary>
		private static System.Collections.ArrayList __ENCList = new System.Collections.ArrayList();
		
		//Form overrides dispose to clean up the component list.
		[System.Diagnostics.DebuggerNonUserCode()]
		protected override void Dispose(bool Disposing)
		{
			// Components are released only on the explicit dispose path. When Disposing is false,
			// only the base class cleanup runs.
			if (Disposing)
			{
				// components stays null if InitializeComponent never ran, for example when it
				// threw before creating the container.
				if (components != null)
				{
					components.Dispose();
				}
			}
			// The base Dispose runs in every case, so the window handle and child controls are
			// released whether or not components existed.
			base.Dispose(Disposing);
		}
		
		//Required by the Windows Form Designer
		private System.ComponentModel.IContainer components;
		/// <summary>
		/// ToolTip1 is created with the components container, so disposing components also disposes
		/// it.
		/// </summary>
		public System.Windows.Forms.ToolTip ToolTip1;
		private System.Windows.Forms.Button _Command3;
		
		/// <summary>
		/// The setter unhooks Click from the old button before storing the new one, then hooks the
		/// new one. A replaced button therefore stops calling Command3_Click, and assigning the
		/// same button twice does not attach the handler twice. Synchronized makes the setter lock
		/// on this instance.
		/// </summary>
		public virtual System.Windows.Forms.Button Command3
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command3;
			}
			[System.Diagnostics.DebuggerNonUserCode()]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if (_Command3 != null)
				{
					_Command3.Click -= Command3_Click;
				}
				_Command3 = value;
				if (_Command3 != null)
				{
					_Command3.Click += Command3_Click;
				}
			}
		}
		private System.Windows.Forms.Button _Command2;
		
		/// <summary>
		/// This follows the same swap pattern as Command3, but it wires MouseDown rather than
		/// Click. Registration therefore happens on the press of any mouse button, before release,
		/// and a keyboard activation of the button does not raise it.
		/// </summary>
		public virtual System.Windows.Forms.Button Command2
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command2;
			}
			[System.Diagnostics.DebuggerNonUserCode()]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if (_Command2 != null)
				{
					_Command2.MouseDown -= Command2_MouseDown;
				}
				_Command2 = value;
				if (_Command2 != null)
				{
					_Command2.MouseDown += Command2_MouseDown;
				}
			}
		}
		private System.Windows.Forms.TextBox _Codeimp;
		
		/// <summary>
		/// Like the other text boxes, the setter only stores the control and wires no events. Its
		/// Text is parsed with Conversions.ToInteger in Command2_MouseDown and starts as "0".
		/// </summary>
		public virtual System.Windows.Forms.TextBox Codeimp
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Codeimp;
			}
			[System.Diagnostics.DebuggerNonUserCode()]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Codeimp = value;
			}
		}
		private System.Windows.Forms.TextBox _NumCard;
		
		/// <summary>
		/// Parsed with Conversions.ToInteger and passed to WriteCard by ref. Its default text is
		/// "1000".
		/// </summary>
		public virtual System.Windows.Forms.TextBox NumCard
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _NumCard;
			}
			[System.Diagnostics.DebuggerNonUserCode()]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_NumCard = value;
			}
		}
		private System.Windows.Forms.TextBox _Level;
		
		/// <summary>
		/// Parsed with Conversions.ToShort, so text outside the Int16 range fails before WriteCard
		/// is called.
		/// </summary>
		public virtual System.Windows.Forms.TextBox Level
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Level;
			}
			[System.Diagnostics.DebuggerNonUserCode()]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Level = value;
			}
		}
		private System.Windows.Forms.TextBox _DataScad;
		
		/// <summary>
		/// Passed to WriteCard as a raw string, not parsed. Whatever WriteCard leaves in the ref
		/// argument replaces this box's text.
		/// </summary>
		public virtual System.Windows.Forms.TextBox DataScad
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DataScad;
			}
			[System.Diagnostics.DebuggerNonUserCode()]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_DataScad = value;
			}
		}
		private System.Windows.Forms.TextBox _OraScad;
		
		/// <summary>
		/// Handled like DataScad: sent as text and overwritten with the string WriteCard returns
		/// through its ref argument.
		/// </summary>
		public virtual System.Windows.Forms.TextBox OraScad
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _OraScad;
			}
			[System.Diagnostics.DebuggerNonUserCode()]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_OraScad = value;
			}
		}
		private System.Windows.Forms.TextBox _Fasce;
		
		/// <summary>
		/// Parsed with Conversions.ToShort, like Level. The default is "0".
		/// </summary>
		public virtual System.Windows.Forms.TextBox Fasce
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Fasce;
			}
			[System.Diagnostics.DebuggerNonUserCode()]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Fasce = value;
			}
		}
		private System.Windows.Forms.TextBox _DATX1;
		
		public virtual System.Windows.Forms.TextBox DATX1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DATX1;
			}
			[System.Diagnostics.DebuggerNonUserCode()]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_DATX1 = value;
			}
		}
		private System.Windows.Forms.TextBox _DATX2;
		
		public virtual System.Windows.Forms.TextBox DATX2
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _DATX2;
			}
			[System.Diagnostics.DebuggerNonUserCode()]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_DATX2 = value;
			}
		}
		private System.Windows.Forms.CheckBox __ChkRdFlag_5;
		
		/// <summary>
		/// Also registered as ChkRdFlag index 5. Its CheckState becomes the first character of the
		/// string passed to WriteCard, and it starts Checked.
		/// </summary>
		public virtual System.Windows.Forms.CheckBox _ChkRdFlag_5
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __ChkRdFlag_5;
			}
			[System.Diagnostics.DebuggerNonUserCode()]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__ChkRdFlag_5 = value;
			}
		}
		private System.Windows.Forms.CheckBox __ChkRdFlag_6;
		
		/// <summary>
		/// ChkRdFlag index 6, which supplies the second character of that string. It starts
		/// Checked.
		/// </summary>
		public virtual System.Windows.Forms.CheckBox _ChkRdFlag_6
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __ChkRdFlag_6;
			}
			[System.Diagnostics.DebuggerNonUserCode()]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__ChkRdFlag_6 = value;
			}
		}
		private System.Windows.Forms.CheckBox __ChkRdFlag_7;
		
		/// <summary>
		/// ChkRdFlag index 7, which supplies the third character. It starts Unchecked, so the
		/// default string is "110".
		/// </summary>
		public virtual System.Windows.Forms.CheckBox _ChkRdFlag_7
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __ChkRdFlag_7;
			}
			[System.Diagnostics.DebuggerNonUserCode()]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__ChkRdFlag_7 = value;
			}
		}
		private System.Windows.Forms.ListBox _XMESSAGE;
		
		/// <summary>
		/// Command3_Click empties this list.
		/// </summary>
		public virtual System.Windows.Forms.ListBox XMESSAGE
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _XMESSAGE;
			}
			[System.Diagnostics.DebuggerNonUserCode()]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_XMESSAGE = value;
			}
		}
		private System.Windows.Forms.Label _LabBuzzer;
		
		public virtual System.Windows.Forms.Label LabBuzzer
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LabBuzzer;
			}
			[System.Diagnostics.DebuggerNonUserCode()]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_LabBuzzer = value;
			}
		}
		private System.Windows.Forms.Label _Lab24h;
		
		public virtual System.Windows.Forms.Label Lab24h
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Lab24h;
			}
			[System.Diagnostics.DebuggerNonUserCode()]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Lab24h = value;
			}
		}
		private System.Windows.Forms.Label _LabWatch;
		
		public virtual System.Windows.Forms.Label LabWatch
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LabWatch;
			}
			[System.Diagnostics.DebuggerNonUserCode()]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_LabWatch = value;
			}
		}
		private System.Windows.Forms.Label _CardPresent;
		
		public virtual System.Windows.Forms.Label CardPresent
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _CardPresent;
			}
			[System.Diagnostics.DebuggerNonUserCode()]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_CardPresent = value;
			}
		}
		private System.Windows.Forms.Label __Label1_0;
		
		public virtual System.Windows.Forms.Label _Label1_0
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Label1_0;
			}
			[System.Diagnostics.DebuggerNonUserCode()]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Label1_0 = value;
			}
		}
		private System.Windows.Forms.Label __Label1_1;
		
		public virtual System.Windows.Forms.Label _Label1_1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Label1_1;
			}
			[System.Diagnostics.DebuggerNonUserCode()]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Label1_1 = value;
			}
		}
		private System.Windows.Forms.Label __Label1_2;
		
		public virtual System.Windows.Forms.Label _Label1_2
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Label1_2;
			}
			[System.Diagnostics.DebuggerNonUserCode()]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Label1_2 = value;
			}
		}
		private System.Windows.Forms.Label __Label1_3;
		
		public virtual System.Windows.Forms.Label _Label1_3
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Label1_3;
			}
			[System.Diagnostics.DebuggerNonUserCode()]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Label1_3 = value;
			}
		}
		private System.Windows.Forms.Label __Label1_4;
		
		public virtual System.Windows.Forms.Label _Label1_4
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Label1_4;
			}
			[System.Diagnostics.DebuggerNonUserCode()]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Label1_4 = value;
			}
		}
		private System.Windows.Forms.Label __Label1_5;
		
		public virtual System.Windows.Forms.Label _Label1_5
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Label1_5;
			}
			[System.Diagnostics.DebuggerNonUserCode()]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Label1_5 = value;
			}
		}
		private System.Windows.Forms.Label __Label1_6;
		
		public virtual System.Windows.Forms.Label _Label1_6
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Label1_6;
			}
			[System.Diagnostics.DebuggerNonUserCode()]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Label1_6 = value;
			}
		}
		private System.Windows.Forms.Label __Label1_7;
		
		public virtual System.Windows.Forms.Label _Label1_7
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Label1_7;
			}
			[System.Diagnostics.DebuggerNonUserCode()]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Label1_7 = value;
			}
		}
		/// <summary>
		/// This Label acts as a coloured, bordered panel behind the entry fields. It is added to
		/// Controls last, and later entries in the Controls collection sit lower in the z-order, so
		/// the boxes and labels drawn over it remain visible.
		/// </summary>
		private System.Windows.Forms.Label _Shape1;
		
		public virtual System.Windows.Forms.Label Shape1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Shape1;
			}
			[System.Diagnostics.DebuggerNonUserCode()]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Shape1 = value;
			}
		}
		private Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray _ChkRdFlag;
		
		/// <summary>
		/// The indexes used here come from the SetIndex calls in InitializeComponent.
		/// Command2_MouseDown reads ChkRdFlag[5], [6] and [7], so those indexes must keep matching
		/// the SetIndex calls.
		/// </summary>
		public virtual Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray ChkRdFlag
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _ChkRdFlag;
			}
			[System.Diagnostics.DebuggerNonUserCode()]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_ChkRdFlag = value;
			}
		}
		private Microsoft.VisualBasic.Compatibility.VB6.LabelArray _Label1;
		
		/// <summary>
		/// Holds the eight caption labels at indexes 0 through 7, matching their SetIndex calls.
		/// </summary>
		public virtual Microsoft.VisualBasic.Compatibility.VB6.LabelArray Label1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Label1;
			}
			[System.Diagnostics.DebuggerNonUserCode()]
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Label1 = value;
			}
		}
		
		//NOTE: The following procedure is required by the Windows Form Designer
		//It can be modified using the Windows Form Designer.  
		//Do not modify it using the code editor.
		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			System.Resources.ResourceManager resources = new System.Resources.ResourceManager(typeof(Form3));
			this.components = new System.ComponentModel.Container();
			this.ToolTip1 = new System.Windows.Forms.ToolTip(this.components);
			this.Command3 = new System.Windows.Forms.Button();
			this.Command2 = new System.Windows.Forms.Button();
			this.Codeimp = new System.Windows.Forms.TextBox();
			this.NumCard = new System.Windows.Forms.TextBox();
			this.Level = new System.Windows.Forms.TextBox();
			this.DataScad = new System.Windows.Forms.TextBox();
			this.OraScad = new System.Windows.Forms.TextBox();
			this.Fasce = new System.Windows.Forms.TextBox();
			this.DATX1 = new System.Windows.Forms.TextBox();
			this.DATX2 = new System.Windows.Forms.TextBox();
			this._ChkRdFlag_5 = new System.Windows.Forms.CheckBox();
			this._ChkRdFlag_6 = new System.Windows.Forms.CheckBox();
			this._ChkRdFlag_7 = new System.Windows.Forms.CheckBox();
			this.XMESSAGE = new System.Windows.Forms.ListBox();
			this.LabBuzzer = new System.Windows.Forms.Label();
			this.Lab24h = new System.Windows.Forms.Label();
			this.LabWatch = new System.Windows.Forms.Label();
			this.CardPresent = new System.Windows.Forms.Label();
			this._Label1_0 = new System.Windows.Forms.Label();
			this._Label1_1 = new System.Windows.Forms.Label();
			this._Label1_2 = new System.Windows.Forms.Label();
			this._Label1_3 = new System.Windows.Forms.Label();
			this._Label1_4 = new System.Windows.Forms.Label();
			this._Label1_5 = new System.Windows.Forms.Label();
			this._Label1_6 = new System.Windows.Forms.Label();
			this._Label1_7 = new System.Windows.Forms.Label();
			this.Shape1 = new System.Windows.Forms.Label();
			this.ChkRdFlag = new Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(this.components);
			this.Label1 = new Microsoft.VisualBasic.Compatibility.VB6.LabelArray(this.components);
			this.SuspendLayout();
			this.ToolTip1.Active = true;
			((System.ComponentModel.ISupportInitialize)this.ChkRdFlag).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.Label1).BeginInit();
			this.Text = "CONTROLLO LETTORE SCRITTORE DA TAVOLO EVTAVIK";
			this.ClientSize = new System.Drawing.Size(900, 469);
			this.Location = new System.Drawing.Point(4, 23);
			this.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation;
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.BackColor = System.Drawing.SystemColors.Control;
			this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable;
			this.ControlBox = true;
			this.Enabled = true;
			this.KeyPreview = false;
			this.MaximizeBox = true;
			this.MinimizeBox = true;
			this.Cursor = System.Windows.Forms.Cursors.Default;
			this.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.ShowInTaskbar = true;
			this.HelpButton = false;
			this.WindowState = System.Windows.Forms.FormWindowState.Normal;
			this.Name = "Form3";
			this.Command3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command3.Text = "CANCELLA MESSAGGI";
			this.Command3.Size = new System.Drawing.Size(98, 40);
			this.Command3.Location = new System.Drawing.Point(550, 418);
			this.Command3.TabIndex = 25;
			this.Command3.BackColor = System.Drawing.SystemColors.Control;
			this.Command3.CausesValidation = true;
			this.Command3.Enabled = true;
			this.Command3.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command3.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command3.TabStop = true;
			this.Command3.Name = "Command3";
			this.Command2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command2.Text = "REGISTRA CARD";
			this.Command2.Size = new System.Drawing.Size(144, 40);
			this.Command2.Location = new System.Drawing.Point(700, 345);
			this.Command2.TabIndex = 12;
			this.Command2.BackColor = System.Drawing.SystemColors.Control;
			this.Command2.CausesValidation = true;
			this.Command2.Enabled = true;
			this.Command2.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command2.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command2.TabStop = true;
			this.Command2.Name = "Command2";
			this.Codeimp.AutoSize = false;
			this.Codeimp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
			this.Codeimp.Size = new System.Drawing.Size(85, 19);
			this.Codeimp.Location = new System.Drawing.Point(667, 147);
			this.Codeimp.TabIndex = 11;
			this.Codeimp.Text = "0";
			this.Codeimp.AcceptsReturn = true;
			this.Codeimp.BackColor = System.Drawing.SystemColors.Window;
			this.Codeimp.CausesValidation = true;
			this.Codeimp.Enabled = true;
			this.Codeimp.ForeColor = System.Drawing.SystemColors.WindowText;
			this.Codeimp.HideSelection = true;
			this.Codeimp.ReadOnly = false;
			this.Codeimp.MaxLength = 0;
			this.Codeimp.Cursor = System.Windows.Forms.Cursors.IBeam;
			this.Codeimp.Multiline = false;
			this.Codeimp.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Codeimp.ScrollBars = System.Windows.Forms.ScrollBars.None;
			this.Codeimp.TabStop = true;
			this.Codeimp.Visible = true;
			this.Codeimp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.Codeimp.Name = "Codeimp";
			this.NumCard.AutoSize = false;
			this.NumCard.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
			this.NumCard.Size = new System.Drawing.Size(85, 19);
			this.NumCard.Location = new System.Drawing.Point(667, 171);
			this.NumCard.TabIndex = 10;
			this.NumCard.Text = "1000";
			this.NumCard.AcceptsReturn = true;
			this.NumCard.BackColor = System.Drawing.SystemColors.Window;
			this.NumCard.CausesValidation = true;
			this.NumCard.Enabled = true;
			this.NumCard.ForeColor = System.Drawing.SystemColors.WindowText;
			this.NumCard.HideSelection = true;
			this.NumCard.ReadOnly = false;
			this.NumCard.MaxLength = 0;
			this.NumCard.Cursor = System.Windows.Forms.Cursors.IBeam;
			this.NumCard.Multiline = false;
			this.NumCard.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.NumCard.ScrollBars = System.Windows.Forms.ScrollBars.None;
			this.NumCard.TabStop = true;
			this.NumCard.Visible = true;
			this.NumCard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.NumCard.Name = "NumCard";
			this.Level.AutoSize = false;
			this.Level.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
			this.Level.Size = new System.Drawing.Size(85, 19);
			this.Level.Location = new System.Drawing.Point(667, 194);
			this.Level.TabIndex = 9;
			this.Level.Text = "1";
			this.Level.AcceptsReturn = true;
			this.Level.BackColor = System.Drawing.SystemColors.Window;
			this.Level.CausesValidation = true;
			this.Level.Enabled = true;
			this.Level.ForeColor = System.Drawing.SystemColors.WindowText;
			this.Level.HideSelection = true;
			this.Level.ReadOnly = false;
			this.Level.MaxLength = 0;
			this.Level.Cursor = System.Windows.Forms.Cursors.IBeam;
			this.Level.Multiline = false;
			this.Level.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Level.ScrollBars = System.Windows.Forms.ScrollBars.None;
			this.Level.TabStop = true;
			this.Level.Visible = true;
			this.Level.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.Level.Name = "Level";
			this.DataScad.AutoSize = false;
			this.DataScad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
			this.DataScad.Size = new System.Drawing.Size(85, 19);
			this.DataScad.Location = new System.Drawing.Point(667, 218);
			this.DataScad.TabIndex = 8;
			this.DataScad.Text = "10/06/2009";
			this.DataScad.AcceptsReturn = true;
			this.DataScad.BackColor = System.Drawing.SystemColors.Window;
			this.DataScad.CausesValidation = true;
			this.DataScad.Enabled = true;
			this.DataScad.ForeColor = System.Drawing.SystemColors.WindowText;
			this.DataScad.HideSelection = true;
			this.DataScad.ReadOnly = false;
			this.DataScad.MaxLength = 0;
			this.DataScad.Cursor = System.Windows.Forms.Cursors.IBeam;
			this.DataScad.Multiline = false;
			this.DataScad.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.DataScad.ScrollBars = System.Windows.Forms.ScrollBars.None;
			this.DataScad.TabStop = true;
			this.DataScad.Visible = true;
			this.DataScad.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.DataScad.Name = "DataScad";
			this.OraScad.AutoSize = false;
			this.OraScad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
			this.OraScad.Size = new System.Drawing.Size(85, 19);
			this.OraScad.Location = new System.Drawing.Point(667, 241);
			this.OraScad.TabIndex = 7;
			this.OraScad.Text = "23";
			this.OraScad.AcceptsReturn = true;
			this.OraScad.BackColor = System.Drawing.SystemColors.Window;
			this.OraScad.CausesValidation = true;
			this.OraScad.Enabled = true;
			this.OraScad.ForeColor = System.Drawing.SystemColors.WindowText;
			this.OraScad.HideSelection = true;
			this.OraScad.ReadOnly = false;
			this.OraScad.MaxLength = 0;
			this.OraScad.Cursor = System.Windows.Forms.Cursors.IBeam;
			this.OraScad.Multiline = false;
			this.OraScad.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.OraScad.ScrollBars = System.Windows.Forms.ScrollBars.None;
			this.OraScad.TabStop = true;
			this.OraScad.Visible = true;
			this.OraScad.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.OraScad.Name = "OraScad";
			this.Fasce.AutoSize = false;
			this.Fasce.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
			this.Fasce.Size = new System.Drawing.Size(85, 19);
			this.Fasce.Location = new System.Drawing.Point(667, 265);
			this.Fasce.TabIndex = 6;
			this.Fasce.Text = "0";
			this.Fasce.AcceptsReturn = true;
			this.Fasce.BackColor = System.Drawing.SystemColors.Window;
			this.Fasce.CausesValidation = true;
			this.Fasce.Enabled = true;
			this.Fasce.ForeColor = System.Drawing.SystemColors.WindowText;
			this.Fasce.HideSelection = true;
			this.Fasce.ReadOnly = false;
			this.Fasce.MaxLength = 0;
			this.Fasce.Cursor = System.Windows.Forms.Cursors.IBeam;
			this.Fasce.Multiline = false;
			this.Fasce.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Fasce.ScrollBars = System.Windows.Forms.ScrollBars.None;
			this.Fasce.TabStop = true;
			this.Fasce.Visible = true;
			this.Fasce.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.Fasce.Name = "Fasce";
			this.DATX1.AutoSize = false;
			this.DATX1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
			this.DATX1.Size = new System.Drawing.Size(85, 19);
			this.DATX1.Location = new System.Drawing.Point(664, 397);
			this.DATX1.TabIndex = 5;
			this.DATX1.Text = "0";
			this.DATX1.AcceptsReturn = true;
			this.DATX1.BackColor = System.Drawing.SystemColors.Window;
			this.DATX1.CausesValidation = true;
			this.DATX1.Enabled = true;
			this.DATX1.ForeColor = System.Drawing.SystemColors.WindowText;
			this.DATX1.HideSelection = true;
			this.DATX1.ReadOnly = false;
			this.DATX1.MaxLength = 0;
			this.DATX1.Cursor = System.Windows.Forms.Cursors.IBeam;
			this.DATX1.Multiline = false;
			this.DATX1.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.DATX1.ScrollBars = System.Windows.Forms.ScrollBars.None;
			this.DATX1.TabStop = true;
			this.DATX1.Visible = true;
			this.DATX1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.DATX1.Name = "DATX1";
			this.DATX2.AutoSize = false;
			this.DATX2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
			this.DATX2.Size = new System.Drawing.Size(85, 19);
			this.DATX2.Location = new System.Drawing.Point(664, 422);
			this.DATX2.TabIndex = 4;
			this.DATX2.Text = "0";
			this.DATX2.AcceptsReturn = true;
			this.DATX2.BackColor = System.Drawing.SystemColors.Window;
			this.DATX2.CausesValidation = true;
			this.DATX2.Enabled = true;
			this.DATX2.ForeColor = System.Drawing.SystemColors.WindowText;
			this.DATX2.HideSelection = true;
			this.DATX2.ReadOnly = false;
			this.DATX2.MaxLength = 0;
			this.DATX2.Cursor = System.Windows.Forms.Cursors.IBeam;
			this.DATX2.Multiline = false;
			this.DATX2.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.DATX2.ScrollBars = System.Windows.Forms.ScrollBars.None;
			this.DATX2.TabStop = true;
			this.DATX2.Visible = true;
			this.DATX2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.DATX2.Name = "DATX2";
			this._ChkRdFlag_5.BackColor = System.Drawing.Color.FromArgb(192, 255, 255);
			this._ChkRdFlag_5.Text = "Lettore A";
			this._ChkRdFlag_5.ForeColor = System.Drawing.Color.Blue;
			this._ChkRdFlag_5.Size = new System.Drawing.Size(109, 17);
			this._ChkRdFlag_5.Location = new System.Drawing.Point(737, 289);
			this._ChkRdFlag_5.TabIndex = 3;
			this._ChkRdFlag_5.CheckState = System.Windows.Forms.CheckState.Checked;
			this._ChkRdFlag_5.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this._ChkRdFlag_5.FlatStyle = System.Windows.Forms.FlatStyle.Standard;
			this._ChkRdFlag_5.CausesValidation = true;
			this._ChkRdFlag_5.Enabled = true;
			this._ChkRdFlag_5.Cursor = System.Windows.Forms.Cursors.Default;
			this._ChkRdFlag_5.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._ChkRdFlag_5.Appearance = System.Windows.Forms.Appearance.Normal;
			this._ChkRdFlag_5.TabStop = true;
			this._ChkRdFlag_5.Visible = true;
			this._ChkRdFlag_5.Name = "_ChkRdFlag_5";
			this._ChkRdFlag_6.BackColor = System.Drawing.Color.FromArgb(192, 255, 255);
			this._ChkRdFlag_6.Text = "Lettore B";
			this._ChkRdFlag_6.ForeColor = System.Drawing.Color.Blue;
			this._ChkRdFlag_6.Size = new System.Drawing.Size(109, 17);
			this._ChkRdFlag_6.Location = new System.Drawing.Point(737, 307);
			this._ChkRdFlag_6.TabIndex = 2;
			this._ChkRdFlag_6.CheckState = System.Windows.Forms.CheckState.Checked;
			this._ChkRdFlag_6.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this._ChkRdFlag_6.FlatStyle = System.Windows.Forms.FlatStyle.Standard;
			this._ChkRdFlag_6.CausesValidation = true;
			this._ChkRdFlag_6.Enabled = true;
			this._ChkRdFlag_6.Cursor = System.Windows.Forms.Cursors.Default;
			this._ChkRdFlag_6.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._ChkRdFlag_6.Appearance = System.Windows.Forms.Appearance.Normal;
			this._ChkRdFlag_6.TabStop = true;
			this._ChkRdFlag_6.Visible = true;
			this._ChkRdFlag_6.Name = "_ChkRdFlag_6";
			this._ChkRdFlag_7.BackColor = System.Drawing.Color.FromArgb(192, 255, 255);
			this._ChkRdFlag_7.Text = "With Client";
			this._ChkRdFlag_7.ForeColor = System.Drawing.Color.Blue;
			this._ChkRdFlag_7.Size = new System.Drawing.Size(109, 17);
			this._ChkRdFlag_7.Location = new System.Drawing.Point(737, 325);
			this._ChkRdFlag_7.TabIndex = 1;
			this._ChkRdFlag_7.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this._ChkRdFlag_7.FlatStyle = System.Windows.Forms.FlatStyle.Standard;
			this._ChkRdFlag_7.CausesValidation = true;
			this._ChkRdFlag_7.Enabled = true;
			this._ChkRdFlag_7.Cursor = System.Windows.Forms.Cursors.Default;
			this._ChkRdFlag_7.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._ChkRdFlag_7.Appearance = System.Windows.Forms.Appearance.Normal;
			this._ChkRdFlag_7.TabStop = true;
			this._ChkRdFlag_7.CheckState = System.Windows.Forms.CheckState.Unchecked;
			this._ChkRdFlag_7.Visible = true;
			this._ChkRdFlag_7.Name = "_ChkRdFlag_7";
			this.XMESSAGE.BackColor = System.Drawing.Color.FromArgb(224, 224, 224);
			this.XMESSAGE.Size = new System.Drawing.Size(641, 449);
			this.XMESSAGE.Location = new System.Drawing.Point(8, 12);
			this.XMESSAGE.TabIndex = 0;
			this.XMESSAGE.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.XMESSAGE.CausesValidation = true;
			this.XMESSAGE.Enabled = true;
			this.XMESSAGE.ForeColor = System.Drawing.SystemColors.WindowText;
			this.XMESSAGE.IntegralHeight = true;
			this.XMESSAGE.Cursor = System.Windows.Forms.Cursors.Default;
			this.XMESSAGE.SelectionMode = System.Windows.Forms.SelectionMode.One;
			this.XMESSAGE.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.XMESSAGE.Sorted = false;
			this.XMESSAGE.TabStop = true;
			this.XMESSAGE.Visible = true;
			this.XMESSAGE.MultiColumn = false;
			this.XMESSAGE.Name = "XMESSAGE";
			this.LabBuzzer.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			this.LabBuzzer.BackColor = System.Drawing.Color.White;
			this.LabBuzzer.Text = "BUZZER";
			this.LabBuzzer.Size = new System.Drawing.Size(84, 18);
			this.LabBuzzer.Location = new System.Drawing.Point(668, 20);
			this.LabBuzzer.TabIndex = 24;
			this.LabBuzzer.Enabled = true;
			this.LabBuzzer.ForeColor = System.Drawing.SystemColors.ControlText;
			this.LabBuzzer.Cursor = System.Windows.Forms.Cursors.Default;
			this.LabBuzzer.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.LabBuzzer.UseMnemonic = true;
			this.LabBuzzer.Visible = true;
			this.LabBuzzer.AutoSize = false;
			this.LabBuzzer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.LabBuzzer.Name = "LabBuzzer";
			this.Lab24h.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			this.Lab24h.BackColor = System.Drawing.Color.White;
			this.Lab24h.Text = "Card 24h";
			this.Lab24h.Size = new System.Drawing.Size(84, 18);
			this.Lab24h.Location = new System.Drawing.Point(668, 45);
			this.Lab24h.TabIndex = 23;
			this.Lab24h.Enabled = true;
			this.Lab24h.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Lab24h.Cursor = System.Windows.Forms.Cursors.Default;
			this.Lab24h.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Lab24h.UseMnemonic = true;
			this.Lab24h.Visible = true;
			this.Lab24h.AutoSize = false;
			this.Lab24h.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.Lab24h.Name = "Lab24h";
			this.LabWatch.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			this.LabWatch.BackColor = System.Drawing.Color.White;
			this.LabWatch.Text = "Watchdog";
			this.LabWatch.Size = new System.Drawing.Size(84, 18);
			this.LabWatch.Location = new System.Drawing.Point(668, 69);
			this.LabWatch.TabIndex = 22;
			this.LabWatch.Enabled = true;
			this.LabWatch.ForeColor = System.Drawing.SystemColors.ControlText;
			this.LabWatch.Cursor = System.Windows.Forms.Cursors.Default;
			this.LabWatch.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.LabWatch.UseMnemonic = true;
			this.LabWatch.Visible = true;
			this.LabWatch.AutoSize = false;
			this.LabWatch.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.LabWatch.Name = "LabWatch";
			this.CardPresent.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			this.CardPresent.BackColor = System.Drawing.Color.White;
			this.CardPresent.Text = "Card Present";
			this.CardPresent.Size = new System.Drawing.Size(84, 18);
			this.CardPresent.Location = new System.Drawing.Point(668, 94);
			this.CardPresent.TabIndex = 21;
			this.CardPresent.Enabled = true;
			this.CardPresent.ForeColor = System.Drawing.SystemColors.ControlText;
			this.CardPresent.Cursor = System.Windows.Forms.Cursors.Default;
			this.CardPresent.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.CardPresent.UseMnemonic = true;
			this.CardPresent.Visible = true;
			this.CardPresent.AutoSize = false;
			this.CardPresent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.CardPresent.Name = "CardPresent";
			this._Label1_0.Text = "Codice impianto";
			this._Label1_0.Font = new System.Drawing.Font("Arial", 12f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this._Label1_0.ForeColor = System.Drawing.Color.Blue;
			this._Label1_0.Size = new System.Drawing.Size(139, 20);
			this._Label1_0.Location = new System.Drawing.Point(756, 148);
			this._Label1_0.TabIndex = 20;
			this._Label1_0.TextAlign = System.Drawing.ContentAlignment.TopLeft;
			this._Label1_0.BackColor = System.Drawing.Color.Transparent;
			this._Label1_0.Enabled = true;
			this._Label1_0.Cursor = System.Windows.Forms.Cursors.Default;
			this._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._Label1_0.UseMnemonic = true;
			this._Label1_0.Visible = true;
			this._Label1_0.AutoSize = false;
			this._Label1_0.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this._Label1_0.Name = "_Label1_0";
			this._Label1_1.Text = "Numero Card";
			this._Label1_1.Font = new System.Drawing.Font("Arial", 12f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this._Label1_1.ForeColor = System.Drawing.Color.Blue;
			this._Label1_1.Size = new System.Drawing.Size(139, 20);
			this._Label1_1.Location = new System.Drawing.Point(756, 171);
			this._Label1_1.TabIndex = 19;
			this._Label1_1.TextAlign = System.Drawing.ContentAlignment.TopLeft;
			this._Label1_1.BackColor = System.Drawing.Color.Transparent;
			this._Label1_1.Enabled = true;
			this._Label1_1.Cursor = System.Windows.Forms.Cursors.Default;
			this._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._Label1_1.UseMnemonic = true;
			this._Label1_1.Visible = true;
			this._Label1_1.AutoSize = false;
			this._Label1_1.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this._Label1_1.Name = "_Label1_1";
			this._Label1_2.Text = "Livello Accesso";
			this._Label1_2.Font = new System.Drawing.Font("Arial", 12f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this._Label1_2.ForeColor = System.Drawing.Color.Blue;
			this._Label1_2.Size = new System.Drawing.Size(139, 20);
			this._Label1_2.Location = new System.Drawing.Point(756, 195);
			this._Label1_2.TabIndex = 18;
			this._Label1_2.TextAlign = System.Drawing.ContentAlignment.TopLeft;
			this._Label1_2.BackColor = System.Drawing.Color.Transparent;
			this._Label1_2.Enabled = true;
			this._Label1_2.Cursor = System.Windows.Forms.Cursors.Default;
			this._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._Label1_2.UseMnemonic = true;
			this._Label1_2.Visible = true;
			this._Label1_2.AutoSize = false;
			this._Label1_2.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this._Label1_2.Name = "_Label1_2";
			this._Label1_3.Text = "Data Scadenza";
			this._Label1_3.Font = new System.Drawing.Font("Arial", 12f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this._Label1_3.ForeColor = System.Drawing.Color.Blue;
			this._Label1_3.Size = new System.Drawing.Size(139, 20);
			this._Label1_3.Location = new System.Drawing.Point(756, 218);
			this._Label1_3.TabIndex = 17;
			this._Label1_3.TextAlign = System.Drawing.ContentAlignment.TopLeft;
			this._Label1_3.BackColor = System.Drawing.Color.Transparent;
			this._Label1_3.Enabled = true;
			this._Label1_3.Cursor = System.Windows.Forms.Cursors.Default;
			this._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._Label1_3.UseMnemonic = true;
			this._Label1_3.Visible = true;
			this._Label1_3.AutoSize = false;
			this._Label1_3.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this._Label1_3.Name = "_Label1_3";
			this._Label1_4.Text = "Ora Scadenza";
			this._Label1_4.Font = new System.Drawing.Font("Arial", 12f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this._Label1_4.ForeColor = System.Drawing.Color.Blue;
			this._Label1_4.Size = new System.Drawing.Size(139, 20);
			this._Label1_4.Location = new System.Drawing.Point(756, 242);
			this._Label1_4.TabIndex = 16;
			this._Label1_4.TextAlign = System.Drawing.ContentAlignment.TopLeft;
			this._Label1_4.BackColor = System.Drawing.Color.Transparent;
			this._Label1_4.Enabled = true;
			this._Label1_4.Cursor = System.Windows.Forms.Cursors.Default;
			this._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._Label1_4.UseMnemonic = true;
			this._Label1_4.Visible = true;
			this._Label1_4.AutoSize = false;
			this._Label1_4.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this._Label1_4.Name = "_Label1_4";
			this._Label1_5.Text = "Fasce Orarie";
			this._Label1_5.Font = new System.Drawing.Font("Arial", 12f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this._Label1_5.ForeColor = System.Drawing.Color.Blue;
			this._Label1_5.Size = new System.Drawing.Size(139, 20);
			this._Label1_5.Location = new System.Drawing.Point(756, 265);
			this._Label1_5.TabIndex = 15;
			this._Label1_5.TextAlign = System.Drawing.ContentAlignment.TopLeft;
			this._Label1_5.BackColor = System.Drawing.Color.Transparent;
			this._Label1_5.Enabled = true;
			this._Label1_5.Cursor = System.Windows.Forms.Cursors.Default;
			this._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._Label1_5.UseMnemonic = true;
			this._Label1_5.Visible = true;
			this._Label1_5.AutoSize = false;
			this._Label1_5.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this._Label1_5.Name = "_Label1_5";
			this._Label1_6.Text = " 1 Word Free";
			this._Label1_6.Font = new System.Drawing.Font("Arial", 12f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this._Label1_6.ForeColor = System.Drawing.Color.Blue;
			this._Label1_6.Size = new System.Drawing.Size(139, 20);
			this._Label1_6.Location = new System.Drawing.Point(751, 396);
			this._Label1_6.TabIndex = 14;
			this._Label1_6.TextAlign = System.Drawing.ContentAlignment.TopLeft;
			this._Label1_6.BackColor = System.Drawing.Color.Transparent;
			this._Label1_6.Enabled = true;
			this._Label1_6.Cursor = System.Windows.Forms.Cursors.Default;
			this._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._Label1_6.UseMnemonic = true;
			this._Label1_6.Visible = true;
			this._Label1_6.AutoSize = false;
			this._Label1_6.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this._Label1_6.Name = "_Label1_6";
			this._Label1_7.Text = " 2 Word Free";
			this._Label1_7.Font = new System.Drawing.Font("Arial", 12f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this._Label1_7.ForeColor = System.Drawing.Color.Blue;
			this._Label1_7.Size = new System.Drawing.Size(139, 20);
			this._Label1_7.Location = new System.Drawing.Point(751, 422);
			this._Label1_7.TabIndex = 13;
			this._Label1_7.TextAlign = System.Drawing.ContentAlignment.TopLeft;
			this._Label1_7.BackColor = System.Drawing.Color.Transparent;
			this._Label1_7.Enabled = true;
			this._Label1_7.Cursor = System.Windows.Forms.Cursors.Default;
			this._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._Label1_7.UseMnemonic = true;
			this._Label1_7.Visible = true;
			this._Label1_7.AutoSize = false;
			this._Label1_7.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this._Label1_7.Name = "_Label1_7";
			this.Shape1.Size = new System.Drawing.Size(237, 327);
			this.Shape1.Location = new System.Drawing.Point(660, 132);
			this.Shape1.BackColor = System.Drawing.Color.FromArgb(192, 255, 255);
			this.Shape1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.Shape1.Visible = true;
			this.Shape1.Name = "Shape1";
			this.Controls.Add(this.Command3);
			this.Controls.Add(this.Command2);
			this.Controls.Add(this.Codeimp);
			this.Controls.Add(this.NumCard);
			this.Controls.Add(this.Level);
			this.Controls.Add(this.DataScad);
			this.Controls.Add(this.OraScad);
			this.Controls.Add(this.Fasce);
			this.Controls.Add(this.DATX1);
			this.Controls.Add(this.DATX2);
			this.Controls.Add(this._ChkRdFlag_5);
			this.Controls.Add(this._ChkRdFlag_6);
			this.Controls.Add(this._ChkRdFlag_7);
			this.Controls.Add(this.XMESSAGE);
			this.Controls.Add(this.LabBuzzer);
			this.Controls.Add(this.Lab24h);
			this.Controls.Add(this.LabWatch);
			this.Controls.Add(this.CardPresent);
			this.Controls.Add(this._Label1_0);
			this.Controls.Add(this._Label1_1);
			this.Controls.Add(this._Label1_2);
			this.Controls.Add(this._Label1_3);
			this.Controls.Add(this._Label1_4);
			this.Controls.Add(this._Label1_5);
			this.Controls.Add(this._Label1_6);
			this.Controls.Add(this._Label1_7);
			this.Controls.Add(this.Shape1);
			this.ChkRdFlag.SetIndex(this._ChkRdFlag_5, ((short)(5)));
			this.ChkRdFlag.SetIndex(this._ChkRdFlag_6, ((short)(6)));
			this.ChkRdFlag.SetIndex(this._ChkRdFlag_7, ((short)(7)));
			this.Label1.SetIndex(this._Label1_0, ((short)(0)));
			this.Label1.SetIndex(this._Label1_1, ((short)(1)));
			this.Label1.SetIndex(this._Label1_2, ((short)(2)));
			this.Label1.SetIndex(this._Label1_3, ((short)(3)));
			this.Label1.SetIndex(this._Label1_4, ((short)(4)));
			this.Label1.SetIndex(this._Label1_5, ((short)(5)));
			this.Label1.SetIndex(this._Label1_6, ((short)(6)));
			this.Label1.SetIndex(this._Label1_7, ((short)(7)));
			((System.ComponentModel.ISupportInitialize)this.Label1).EndInit();
			((System.ComponentModel.ISupportInitialize)this.ChkRdFlag).EndInit();
			this.ResumeLayout(false);
			this.PerformLayout();
		}
		
		/// <summary>
		/// Activated is subscribed before InitializeComponent runs. InitializeComponent assigns
		/// Command2 and Command3 through their properties, which attaches the mouse-down and click
		/// handlers.
		/// </summary>
		[System.Diagnostics.DebuggerNonUserCode()]
		public Form3()
		{
			// Subscribed in code rather than in InitializeComponent, so this handler exists even
			// if the designer section is regenerated.
			Activated += Form3_Activated;
			// The lock is needed because __ENCList is static and shared across every instance.
			lock (__ENCList.SyncRoot) {
				__ENCList.Add (new System.WeakReference (this));
			}
			//This call is required by the Windows Form Designer.
			InitializeComponent();
		}
		
		private void Command2_MouseDown(object eventSender, System.Windows.Forms.MouseEventArgs eventArgs)
		{
			// Converts WinForms button flags to VB6 codes. For example, MouseButtons.Left is
			// 0x100000 and becomes 1, Right is 0x200000 and becomes 2, and Middle is 0x400000 and
			// becomes 4.
			short Button = (short) ((int) eventArgs.Button / 0x100000);
			// Modifier flags map the same way: Shift 0x10000 gives 1, Control 0x20000 gives 2 and
			// Alt 0x40000 gives 4, so Shift plus Control gives 3.
			short Shift = (short) ((int) System.Windows.Forms.Control.ModifierKeys / 0x10000);
			// Converts pixels to twips. At 96 DPI that is 15 twips per pixel, so X = 10 becomes
			// 150.
			float X = (float) Microsoft.VisualBasic.Compatibility.VB6.Support.PixelsToTwipsX(eventArgs.X);
			float Y = (float) Microsoft.VisualBasic.Compatibility.VB6.Support.PixelsToTwipsY(eventArgs.Y);
			// The string starts as "000" so that each MidStmtStr call can replace exactly one
			// character at a 1-based position without changing its length.
			string gong = "000";
			// CheckState casts to 0 for Unchecked, 1 for Checked and 2 for Indeterminate. With the
			// default states the result is "110".
			StringType.MidStmtStr(ref gong, 1, 1, Conversions.ToString((int) ChkRdFlag[5].CheckState));
			StringType.MidStmtStr(ref gong, 2, 1, Conversions.ToString((int) ChkRdFlag[6].CheckState));
			StringType.MidStmtStr(ref gong, 3, 1, Conversions.ToString((int) ChkRdFlag[7].CheckState));
			
			// This is the same control instance that Form3_Activated uses, reached through Form1's
			// default instance.
			AxDrive_Xcomm.AxXComm xcomm = My.MyProject.Forms.Form1.XComm1;
			// If any text box holds empty or non-numeric text, these conversions throw before
			// WriteCard runs, and nothing is written to the card.
			int codeimp = Conversions.ToInteger(Codeimp.Text);
			int numCard = Conversions.ToInteger(NumCard.Text);
			short level = Conversions.ToShort(Level.Text);
			string dataScad = DataScad.Text;
			string oraScad = OraScad.Text;
			short fasce = Conversions.ToShort(Fasce.Text);
			// Every argument except codeimp is passed by ref. Only oraScad and dataScad are copied
			// back to the form, so any values WriteCard returns in numCard, level, gong or fasce
			// are dropped.
			xcomm.WriteCard(codeimp, ref numCard, ref level, ref gong, ref dataScad, ref oraScad, ref fasce);
			OraScad.Text = oraScad;
			DataScad.Text = dataScad;
		}
		
		private void Command3_Click(object eventSender, System.EventArgs eventArgs)
		{
			// Removes every entry from the message list. Nothing else on this form changes.
			XMESSAGE.Items.Clear();
		}
		
		/// <summary>
		/// Activated fires every time the window regains focus, not only when it is first shown.
		/// The SysCnf and ReadCard calls therefore repeat on each switch back to this form.
		/// </summary>
		private void Form3_Activated(object eventSender, System.EventArgs eventArgs)
		{
			My.MyProject.Forms.Form1.XComm1.SysCnf("RefreshRecorder");
			AxDrive_Xcomm.AxXComm xcomm = My.MyProject.Forms.Form1.XComm1;
			// srv is a local because ReadCard takes this argument by ref. Any value the control
			// writes back is not used after the call.
			short srv = 1;
			xcomm.ReadCard(1, ref srv);
		}
	}
}
