using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.Compatibility.VB6;
namespace TestXComm31
{
	[DesignerGenerated()]
	internal partial class Form2 : System.Windows.Forms.Form
	{
		//Required by the Windows Form Designer
		private System.ComponentModel.IContainer components;
		public System.Windows.Forms.ToolTip ToolTip1;
		private System.Windows.Forms.Button _Command19;
		private System.Windows.Forms.Timer _Timer5;
		private System.Windows.Forms.CheckBox _Check8;
		private System.Windows.Forms.Timer _Timer3;
		private System.Windows.Forms.CheckBox _Check1;
		private System.Windows.Forms.CheckBox _Check2;
		private System.Windows.Forms.CheckBox _Check3;
		private System.Windows.Forms.CheckBox _Check4;
		private System.Windows.Forms.CheckBox _Check5;
		private System.Windows.Forms.CheckBox _Check6;
		private System.Windows.Forms.CheckBox _Check7;
		private System.Windows.Forms.GroupBox _Frame5;
		private System.Windows.Forms.TextBox _Text20;
		private System.Windows.Forms.TextBox _Text19;
		private System.Windows.Forms.Button _Command20;
		private System.Windows.Forms.Timer _Timer4;
		private System.Windows.Forms.TextBox _Text18;
		private System.Windows.Forms.TextBox _Text15;
		private System.Windows.Forms.Label __Label1_26;
		private System.Windows.Forms.Label __Label1_25;
		private System.Windows.Forms.Label __Label1_24;
		private System.Windows.Forms.Label __Label1_19;
		private System.Windows.Forms.Label _Label9;
		private System.Windows.Forms.GroupBox _Frame6;
		private System.Windows.Forms.TextBox _Text17;
		private System.Windows.Forms.TextBox _Text16;
		private System.Windows.Forms.Button _Command18;
		private System.Windows.Forms.Button _Command12;
		private System.Windows.Forms.Button _Command11;
		private System.Windows.Forms.Button _Command3;
		private System.Windows.Forms.Button _Command17;
		private System.Windows.Forms.TextBox _Text13;
		private System.Windows.Forms.Timer _Timer2;
		private System.Windows.Forms.TextBox _Text14;
		private System.Windows.Forms.Label _Line1;
		private System.Windows.Forms.Label __Label5_2;
		private System.Windows.Forms.Label __Label5_1;
		private System.Windows.Forms.Label __Label5_0;
		private System.Windows.Forms.Label __Label1_18;
		private System.Windows.Forms.Label __Label1_17;
		private System.Windows.Forms.Label _Label7;
		private System.Windows.Forms.Label __Label1_15;
		private System.Windows.Forms.Label _Label2;
		private System.Windows.Forms.Label __Label1_16;
		private System.Windows.Forms.Label _Label8;
		private System.Windows.Forms.GroupBox _Frame4;
		private System.Windows.Forms.TextBox _Text10;
		private System.Windows.Forms.TextBox _Text11;
		private System.Windows.Forms.TextBox _Text12;
		private System.Windows.Forms.Button _Command16;
		private System.Windows.Forms.Label __Label1_11;
		private System.Windows.Forms.Label __Label1_12;
		private System.Windows.Forms.GroupBox _Frame3;
		private System.Windows.Forms.TextBox _Text8;
		private System.Windows.Forms.Button _Command22;
		private System.Windows.Forms.Button _Command21;
		private System.Windows.Forms.TextBox _Text4;
		private System.Windows.Forms.TextBox _Text5;
		private System.Windows.Forms.Button _Command4;
		private System.Windows.Forms.Button _Command5;
		private System.Windows.Forms.TextBox _Text6;
		private System.Windows.Forms.TextBox _Text7;
		private System.Windows.Forms.Button _Command9;
		private System.Windows.Forms.Button _Command10;
		private System.Windows.Forms.TextBox _Text9;
		private System.Windows.Forms.Button _Command13;
		private System.Windows.Forms.Button _Command14;
		private System.Windows.Forms.Label __Label1_22;
		private System.Windows.Forms.Label __Label1_23;
		private System.Windows.Forms.Label __Label1_21;
		private System.Windows.Forms.Label __Label1_20;
		private System.Windows.Forms.Label __Label1_14;
		private System.Windows.Forms.Label __Label1_13;
		private System.Windows.Forms.Label __Label1_3;
		private System.Windows.Forms.Label __Label1_4;
		private System.Windows.Forms.Label __Label1_5;
		private System.Windows.Forms.Label __Label1_6;
		private System.Windows.Forms.Label __Label1_7;
		private System.Windows.Forms.Label _Label3;
		private System.Windows.Forms.Label __Label1_8;
		private System.Windows.Forms.Label _Label4;
		private System.Windows.Forms.Label __Label1_9;
		private System.Windows.Forms.Label __Label1_10;
		private System.Windows.Forms.Label _Label6;
		private System.Windows.Forms.GroupBox _Frame2;
		private System.Windows.Forms.Button _Command24;
		private System.Windows.Forms.Button _Command23;
		private System.Windows.Forms.Timer _Timer1;
		private System.Windows.Forms.Button _Command1;
		private System.Windows.Forms.TextBox _Text1;
		private System.Windows.Forms.Button _Command2;
		private System.Windows.Forms.TextBox _Text2;
		private System.Windows.Forms.TextBox _Text3;
		private System.Windows.Forms.Button _Command6;
		private System.Windows.Forms.Button _Command7;
		private System.Windows.Forms.Button _Command8;
		private System.Windows.Forms.Button _Command15;
		private System.Windows.Forms.Label __Label1_0;
		private System.Windows.Forms.Label __Label1_1;
		private System.Windows.Forms.Label __Label1_2;
		private System.Windows.Forms.GroupBox _Frame1;
		private System.Windows.Forms.Label __CounterValue_3;
		private System.Windows.Forms.Label __CounterValue_2;
		private System.Windows.Forms.Label __CounterValue_1;
		private LabelArray _CounterValue;
		private LabelArray _Label1;
		private LabelArray _Label5;

		private static List<WeakReference> __ENCList = new List<WeakReference>();
		[DebuggerNonUserCode()]
		public Form2() : base()
		{
			lock(__ENCList)
			{
				__ENCList.Add(new WeakReference(this));
			}
			InitializeComponent();
		}

		//Form is overridding dispose to clean up the component list.
		[DebuggerNonUserCode()]
		protected override void Dispose(bool Disposing)
		{
			if (Disposing) {
				if (components != null)
					components.Dispose();
			}
			base.Dispose(Disposing);
		}

		public virtual System.Windows.Forms.Button Command19 {
			get {
				return _Command19;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				if (_Command19 != null) {
					_Command19.Click -= Command19_Click;
				}
				_Command19 = value;
				if (_Command19 != null) {
					_Command19.Click += Command19_Click;
				}
			}
		}
		public virtual System.Windows.Forms.Timer Timer5 {
			get {
				return _Timer5;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				if (_Timer5 != null) {
					_Timer5.Tick -= Timer5_Tick;
				}
				_Timer5 = value;
				if (_Timer5 != null) {
					_Timer5.Tick += Timer5_Tick;
				}
			}
		}
		public virtual System.Windows.Forms.CheckBox Check8 {
			get {
				return _Check8;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				_Check8 = value;
			}
		}
		public virtual System.Windows.Forms.Timer Timer3 {
			get {
				return _Timer3;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				if (_Timer3 != null) {
					_Timer3.Tick -= Timer3_Tick;
				}
				_Timer3 = value;
				if (_Timer3 != null) {
					_Timer3.Tick += Timer3_Tick;
				}
			}
		}
		public virtual System.Windows.Forms.CheckBox Check1 {
			get {
				return _Check1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				_Check1 = value;
			}
		}
		public virtual System.Windows.Forms.CheckBox Check2 {
			get {
				return _Check2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				_Check2 = value;
			}
		}
		public virtual System.Windows.Forms.CheckBox Check3 {
			get {
				return _Check3;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				_Check3 = value;
			}
		}
		public virtual System.Windows.Forms.CheckBox Check4 {
			get {
				return _Check4;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				_Check4 = value;
			}
		}
		public virtual System.Windows.Forms.CheckBox Check5 {
			get {
				return _Check5;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				_Check5 = value;
			}
		}
		public virtual System.Windows.Forms.CheckBox Check6 {
			get {
				return _Check6;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				_Check6 = value;
			}
		}
		public virtual System.Windows.Forms.CheckBox Check7 {
			get {
				return _Check7;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				_Check7 = value;
			}
		}
		public virtual System.Windows.Forms.GroupBox Frame5 {
			get {
				return _Frame5;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				_Frame5 = value;
			}
		}
		public virtual System.Windows.Forms.TextBox Text20 {
			get {
				return _Text20;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				_Text20 = value;
			}
		}
		public virtual System.Windows.Forms.TextBox Text19 {
			get {
				return _Text19;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				_Text19 = value;
			}
		}
		public virtual System.Windows.Forms.Button Command20 {
			get {
				return _Command20;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				if (_Command20 != null) {
					_Command20.Click -= Command20_Click;
				}
				_Command20 = value;
				if (_Command20 != null) {
					_Command20.Click += Command20_Click;
				}
			}
		}
		public virtual System.Windows.Forms.Timer Timer4 {
			get {
				return _Timer4;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				if (_Timer4 != null) {
					_Timer4.Tick -= Timer4_Tick;
				}
				_Timer4 = value;
				if (_Timer4 != null) {
					_Timer4.Tick += Timer4_Tick;
				}
			}
		}
		public virtual System.Windows.Forms.TextBox Text18 {
			get {
				return _Text18;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				_Text18 = value;
			}
		}
		public virtual System.Windows.Forms.TextBox Text15 {
			get {
				return _Text15;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				_Text15 = value;
			}
		}
		public virtual System.Windows.Forms.Label _Label1_26 {
			get {
				return __Label1_26;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				__Label1_26 = value;
			}
		}
		public virtual System.Windows.Forms.Label _Label1_25 {
			get {
				return __Label1_25;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				__Label1_25 = value;
			}
		}
		public virtual System.Windows.Forms.Label _Label1_24 {
			get {
				return __Label1_24;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				__Label1_24 = value;
			}
		}
		public virtual System.Windows.Forms.Label _Label1_19 {
			get {
				return __Label1_19;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				__Label1_19 = value;
			}
		}
		public virtual System.Windows.Forms.Label Label9 {
			get {
				return _Label9;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				_Label9 = value;
			}
		}
		public virtual System.Windows.Forms.GroupBox Frame6 {
			get {
				return _Frame6;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				_Frame6 = value;
			}
		}
		public virtual System.Windows.Forms.TextBox Text17 {
			get {
				return _Text17;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				_Text17 = value;
			}
		}
		public virtual System.Windows.Forms.TextBox Text16 {
			get {
				return _Text16;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				_Text16 = value;
			}
		}
		public virtual System.Windows.Forms.Button Command18 {
			get {
				return _Command18;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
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
		public virtual System.Windows.Forms.Button Command12 {
			get {
				return _Command12;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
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
		public virtual System.Windows.Forms.Button Command11 {
			get {
				return _Command11;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				if (_Command11 != null) {
					_Command11.Click -= Command11_Click;
				}
				_Command11 = value;
				if (_Command11 != null) {
					_Command11.Click += Command11_Click;
				}
			}
		}
		public virtual System.Windows.Forms.Button Command3 {
			get {
				return _Command3;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				if (_Command3 != null) {
					_Command3.Click -= Command3_Click;
				}
				_Command3 = value;
				if (_Command3 != null) {
					_Command3.Click += Command3_Click;
				}
			}
		}
		public virtual System.Windows.Forms.Button Command17 {
			get {
				return _Command17;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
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
		public virtual System.Windows.Forms.TextBox Text13 {
			get {
				return _Text13;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				_Text13 = value;
			}
		}
		public virtual System.Windows.Forms.Timer Timer2 {
			get {
				return _Timer2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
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
		public virtual System.Windows.Forms.TextBox Text14 {
			get {
				return _Text14;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				_Text14 = value;
			}
		}
		public virtual System.Windows.Forms.Label Line1 {
			get {
				return _Line1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				_Line1 = value;
			}
		}
		public virtual System.Windows.Forms.Label _Label5_2 {
			get {
				return __Label5_2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				__Label5_2 = value;
			}
		}
		public virtual System.Windows.Forms.Label _Label5_1 {
			get {
				return __Label5_1;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				__Label5_1 = value;
			}
		}
		public virtual System.Windows.Forms.Label _Label5_0 {
			get {
				return __Label5_0;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set {
				__Label5_0 = value;
			}
		}
	}
}
