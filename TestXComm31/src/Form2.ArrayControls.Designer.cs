using System.Runtime.CompilerServices;

namespace TestXComm31
{
internal partial class Form2 : System.Windows.Forms.Form
{


	public virtual System.Windows.Forms.Label _Label1_18 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return __Label1_18; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { __Label1_18 = value; }
	}
	public virtual System.Windows.Forms.Label _Label1_17 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return __Label1_17; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { __Label1_17 = value; }
	}
	public virtual System.Windows.Forms.Label Label7 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Label7; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { _Label7 = value; }
	}
	public virtual System.Windows.Forms.Label _Label1_15 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return __Label1_15; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { __Label1_15 = value; }
	}
	public virtual System.Windows.Forms.Label Label2 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Label2; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { _Label2 = value; }
	}
	public virtual System.Windows.Forms.Label _Label1_16 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return __Label1_16; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { __Label1_16 = value; }
	}
	public virtual System.Windows.Forms.Label Label8 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Label8; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { _Label8 = value; }
	}
	public virtual System.Windows.Forms.GroupBox Frame4 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Frame4; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { _Frame4 = value; }
	}
	public virtual System.Windows.Forms.TextBox Text10 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Text10; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { _Text10 = value; }
	}
	public virtual System.Windows.Forms.TextBox Text11 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Text11; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { _Text11 = value; }
	}
	public virtual System.Windows.Forms.TextBox Text12 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Text12; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { _Text12 = value; }
	}
	public virtual System.Windows.Forms.Button Command16 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Command16; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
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
	public virtual System.Windows.Forms.Label _Label1_11 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return __Label1_11; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { __Label1_11 = value; }
	}
	public virtual System.Windows.Forms.Label _Label1_12 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return __Label1_12; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { __Label1_12 = value; }
	}
	public virtual System.Windows.Forms.GroupBox Frame3 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Frame3; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { _Frame3 = value; }
	}
	public virtual System.Windows.Forms.TextBox Text8 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Text8; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { _Text8 = value; }
	}
	public virtual System.Windows.Forms.Button Command22 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Command22; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set {
			if (_Command22 != null) {
				_Command22.Click -= Command22_Click;
			}
			_Command22 = value;
			if (_Command22 != null) {
				_Command22.Click += Command22_Click;
			}
		}
	}
	public virtual System.Windows.Forms.Button Command21 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Command21; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set {
			if (_Command21 != null) {
				_Command21.Click -= Command21_Click;
			}
			_Command21 = value;
			if (_Command21 != null) {
				_Command21.Click += Command21_Click;
			}
		}
	}
	public virtual System.Windows.Forms.TextBox Text4 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Text4; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { _Text4 = value; }
	}
	public virtual System.Windows.Forms.TextBox Text5 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Text5; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { _Text5 = value; }
	}
	public virtual System.Windows.Forms.Button Command4 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Command4; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set {
			if (_Command4 != null) {
				_Command4.Click -= Command4_Click;
			}
			_Command4 = value;
			if (_Command4 != null) {
				_Command4.Click += Command4_Click;
			}
		}
	}
	public virtual System.Windows.Forms.Button Command5 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Command5; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set {
			if (_Command5 != null) {
				_Command5.Click -= Command5_Click;
			}
			_Command5 = value;
			if (_Command5 != null) {
				_Command5.Click += Command5_Click;
			}
		}
	}
	public virtual System.Windows.Forms.TextBox Text6 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Text6; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { _Text6 = value; }
	}
	public virtual System.Windows.Forms.TextBox Text7 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Text7; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { _Text7 = value; }
	}
	public virtual System.Windows.Forms.Button Command9 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Command9; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set {
			if (_Command9 != null) {
				_Command9.Click -= Command9_Click;
			}
			_Command9 = value;
			if (_Command9 != null) {
				_Command9.Click += Command9_Click;
			}
		}
	}
	public virtual System.Windows.Forms.Button Command10 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Command10; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set {
			if (_Command10 != null) {
				_Command10.Click -= Command10_Click;
			}
			_Command10 = value;
			if (_Command10 != null) {
				_Command10.Click += Command10_Click;
			}
		}
	}
	public virtual System.Windows.Forms.TextBox Text9 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Text9; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { _Text9 = value; }
	}
	public virtual System.Windows.Forms.Button Command13 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Command13; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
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
	public virtual System.Windows.Forms.Button Command14 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Command14; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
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
	public virtual System.Windows.Forms.Label _Label1_22 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return __Label1_22; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { __Label1_22 = value; }
	}
	public virtual System.Windows.Forms.Label _Label1_23 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return __Label1_23; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { __Label1_23 = value; }
	}
	public virtual System.Windows.Forms.Label _Label1_21 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return __Label1_21; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { __Label1_21 = value; }
	}
	public virtual System.Windows.Forms.Label _Label1_20 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return __Label1_20; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { __Label1_20 = value; }
	}
	public virtual System.Windows.Forms.Label _Label1_14 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return __Label1_14; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { __Label1_14 = value; }
	}
	public virtual System.Windows.Forms.Label _Label1_13 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return __Label1_13; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { __Label1_13 = value; }
	}
	public virtual System.Windows.Forms.Label _Label1_3 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return __Label1_3; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { __Label1_3 = value; }
	}
	public virtual System.Windows.Forms.Label _Label1_4 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return __Label1_4; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { __Label1_4 = value; }
	}
	public virtual System.Windows.Forms.Label _Label1_5 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return __Label1_5; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { __Label1_5 = value; }
	}
	public virtual System.Windows.Forms.Label _Label1_6 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return __Label1_6; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { __Label1_6 = value; }
	}
	public virtual System.Windows.Forms.Label _Label1_7 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return __Label1_7; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { __Label1_7 = value; }
	}
	public virtual System.Windows.Forms.Label Label3 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Label3; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { _Label3 = value; }
	}
	public virtual System.Windows.Forms.Label _Label1_8 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return __Label1_8; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { __Label1_8 = value; }
	}
	public virtual System.Windows.Forms.Label Label4 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Label4; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { _Label4 = value; }
	}
	public virtual System.Windows.Forms.Label _Label1_9 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return __Label1_9; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { __Label1_9 = value; }
	}
	public virtual System.Windows.Forms.Label _Label1_10 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return __Label1_10; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { __Label1_10 = value; }
	}
	public virtual System.Windows.Forms.Label Label6 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Label6; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { _Label6 = value; }
	}
	public virtual System.Windows.Forms.GroupBox Frame2 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Frame2; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { _Frame2 = value; }
	}
	public virtual System.Windows.Forms.Button Command24 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Command24; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set {
			if (_Command24 != null) {
				_Command24.Click -= Command24_Click;
			}
			_Command24 = value;
			if (_Command24 != null) {
				_Command24.Click += Command24_Click;
			}
		}
	}
	public virtual System.Windows.Forms.Button Command23 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Command23; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set {
			if (_Command23 != null) {
				_Command23.Click -= Command23_Click;
			}
			_Command23 = value;
			if (_Command23 != null) {
				_Command23.Click += Command23_Click;
			}
		}
	}
	public virtual System.Windows.Forms.Timer Timer1 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Timer1; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set {
			if (_Timer1 != null) {
				_Timer1.Tick -= Timer1_Tick;
			}
			_Timer1 = value;
			if (_Timer1 != null) {
				_Timer1.Tick += Timer1_Tick;
			}
		}
	}
	public virtual System.Windows.Forms.Button Command1 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Command1; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set {
			if (_Command1 != null) {
				_Command1.Click -= Command1_Click;
			}
			_Command1 = value;
			if (_Command1 != null) {
				_Command1.Click += Command1_Click;
			}
		}
	}
	public virtual System.Windows.Forms.TextBox Text1 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Text1; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { _Text1 = value; }
	}
	public virtual System.Windows.Forms.Button Command2 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Command2; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set {
			if (_Command2 != null) {
				_Command2.Click -= Command2_Click;
			}
			_Command2 = value;
			if (_Command2 != null) {
				_Command2.Click += Command2_Click;
			}
		}
	}
	public virtual System.Windows.Forms.TextBox Text2 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Text2; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { _Text2 = value; }
	}
	public virtual System.Windows.Forms.TextBox Text3 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Text3; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { _Text3 = value; }
	}
	public virtual System.Windows.Forms.Button Command6 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Command6; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set {
			if (_Command6 != null) {
				_Command6.Click -= Command6_Click;
			}
			_Command6 = value;
			if (_Command6 != null) {
				_Command6.Click += Command6_Click;
			}
		}
	}
	public virtual System.Windows.Forms.Button Command7 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Command7; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set {
			if (_Command7 != null) {
				_Command7.Click -= Command7_Click;
			}
			_Command7 = value;
			if (_Command7 != null) {
				_Command7.Click += Command7_Click;
			}
		}
	}
	public virtual System.Windows.Forms.Button Command8 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Command8; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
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
	public virtual System.Windows.Forms.Button Command15 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Command15; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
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
	public virtual System.Windows.Forms.Label _Label1_0 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return __Label1_0; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { __Label1_0 = value; }
	}
	public virtual System.Windows.Forms.Label _Label1_1 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return __Label1_1; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { __Label1_1 = value; }
	}
	public virtual System.Windows.Forms.Label _Label1_2 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return __Label1_2; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { __Label1_2 = value; }
	}
	public virtual System.Windows.Forms.GroupBox Frame1 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Frame1; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { _Frame1 = value; }
	}
	public virtual System.Windows.Forms.Label _CounterValue_3 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return __CounterValue_3; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { __CounterValue_3 = value; }
	}
	public virtual System.Windows.Forms.Label _CounterValue_2 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return __CounterValue_2; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { __CounterValue_2 = value; }
	}
	public virtual System.Windows.Forms.Label _CounterValue_1 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return __CounterValue_1; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { __CounterValue_1 = value; }
	}
	public virtual Microsoft.VisualBasic.Compatibility.VB6.LabelArray CounterValue {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _CounterValue; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { _CounterValue = value; }
	}
	public virtual Microsoft.VisualBasic.Compatibility.VB6.LabelArray Label1 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Label1; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { _Label1 = value; }
	}
	public virtual Microsoft.VisualBasic.Compatibility.VB6.LabelArray Label5 {
		[System.Diagnostics.DebuggerNonUserCode()]
		get { return _Label5; }
		[System.Diagnostics.DebuggerNonUserCode()]
		[MethodImpl(MethodImplOptions.Synchronized)]
		set { _Label5 = value; }
	}
}
}
