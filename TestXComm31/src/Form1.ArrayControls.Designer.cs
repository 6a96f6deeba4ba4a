using Microsoft.VisualBasic.CompilerServices;
namespace TestXComm31
{
    partial class Form1 : System.Windows.Forms.Form
    {
		public virtual System.Windows.Forms.ToolStripMenuItem _SetR9_0 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return __SetR9_0; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { __SetR9_0 = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem _SetR9_1 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return __SetR9_1; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { __SetR9_1 = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem _SetR9_2 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return __SetR9_2; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { __SetR9_2 = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem _SetR9_3 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return __SetR9_3; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { __SetR9_3 = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem SendSMS {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return _SendSMS; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { _SendSMS = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem _Mail_0 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return __Mail_0; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { __Mail_0 = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem _Mail_1 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return __Mail_1; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { __Mail_1 = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem InternetMail {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return _InternetMail; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { _InternetMail = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem LedOff {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return _LedOff; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set {
				if (_LedOff != null)
				{
					_LedOff.Click -= LedOff_Click;
				}

				_LedOff = value;
				if (_LedOff != null)
				{
					_LedOff.Click += LedOff_Click;
				}
			}
		}
		public virtual System.Windows.Forms.ToolStripMenuItem LedON {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return _LedON; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set {
				if (_LedON != null)
				{
					_LedON.Click -= LedON_Click;
				}

				_LedON = value;
				if (_LedON != null)
				{
					_LedON.Click += LedON_Click;
				}
			}
		}
		public virtual System.Windows.Forms.ToolStripMenuItem FlashSlow {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return _FlashSlow; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set {
				if (_FlashSlow != null)
				{
					_FlashSlow.Click -= FlashSlow_Click;
				}

				_FlashSlow = value;
				if (_FlashSlow != null)
				{
					_FlashSlow.Click += FlashSlow_Click;
				}
			}
		}
		public virtual System.Windows.Forms.ToolStripMenuItem FlashFast {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return _FlashFast; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set {
				if (_FlashFast != null)
				{
					_FlashFast.Click -= FlashFast_Click;
				}

				_FlashFast = value;
				if (_FlashFast != null)
				{
					_FlashFast.Click += FlashFast_Click;
				}
			}
		}
		public virtual System.Windows.Forms.ToolStripMenuItem LedPRX {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return _LedPRX; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { _LedPRX = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem _setRele_0 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return __setRele_0; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { __setRele_0 = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem _setRele_1 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return __setRele_1; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { __setRele_1 = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem _setRele_2 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return __setRele_2; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { __setRele_2 = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem Setoutprx {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return _Setoutprx; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { _Setoutprx = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem SetLed {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return _SetLed; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { _SetLed = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem _Righe4_0 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return __Righe4_0; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { __Righe4_0 = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem _Righe4_1 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return __Righe4_1; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { __Righe4_1 = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem _Righe4_2 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return __Righe4_2; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { __Righe4_2 = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem _Righe4_3 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return __Righe4_3; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { __Righe4_3 = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem _Righe4_4 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return __Righe4_4; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { __Righe4_4 = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem _Righe4_5 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return __Righe4_5; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { __Righe4_5 = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem _Righe4_6 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return __Righe4_6; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { __Righe4_6 = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem _Righe4_7 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return __Righe4_7; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { __Righe4_7 = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem _Righe4_8 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return __Righe4_8; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { __Righe4_8 = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem _Buzzer_0 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return __Buzzer_0; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { __Buzzer_0 = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem _Buzzer_1 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return __Buzzer_1; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { __Buzzer_1 = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem _Buzzer_2 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return __Buzzer_2; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { __Buzzer_2 = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem Buzz {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return _Buzz; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { _Buzz = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem _BackLight_0 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return __BackLight_0; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { __BackLight_0 = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem _BackLight_1 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return __BackLight_1; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { __BackLight_1 = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem _BackLight_2 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return __BackLight_2; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { __BackLight_2 = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem Back {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return _Back; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { _Back = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem DSP {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return _DSP; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { _DSP = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem ArchivioLog {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return _ArchivioLog; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set {
				if (_ArchivioLog != null)
				{
					_ArchivioLog.Click -= ArchivioLog_Click;
				}

				_ArchivioLog = value;
				if (_ArchivioLog != null)
				{
					_ArchivioLog.Click += ArchivioLog_Click;
				}
			}
		}
		public virtual System.Windows.Forms.ToolStripMenuItem ReadLog {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return _ReadLog; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set {
				if (_ReadLog != null)
				{
					_ReadLog.Click -= ReadLog_Click;
				}

				_ReadLog = value;
				if (_ReadLog != null)
				{
					_ReadLog.Click += ReadLog_Click;
				}
			}
		}
		public virtual System.Windows.Forms.ToolStripMenuItem CassForT {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return _CassForT; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { _CassForT = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem _dimmerx_0 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return __dimmerx_0; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { __dimmerx_0 = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem _dimmerx_1 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return __dimmerx_1; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { __dimmerx_1 = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem _dimmerx_2 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return __dimmerx_2; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { __dimmerx_2 = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem _dimmerx_3 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return __dimmerx_3; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { __dimmerx_3 = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem _dimmerx_4 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return __dimmerx_4; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { __dimmerx_4 = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem _dimmerx_5 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return __dimmerx_5; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { __dimmerx_5 = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem dimmer {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return _dimmer; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { _dimmer = value; }
		}
		public virtual System.Windows.Forms.ToolStripMenuItem StartSrv {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return _StartSrv; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set {
				if (_StartSrv != null)
				{
					_StartSrv.Click -= StartSrv_Click;
				}

				_StartSrv = value;
				if (_StartSrv != null)
				{
					_StartSrv.Click += StartSrv_Click;
				}
			}
		}
		public virtual System.Windows.Forms.ToolStripMenuItem StartWS {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return _StartWS; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set {
				if (_StartWS != null)
				{
					_StartWS.Click -= StartWS_Click;
				}

				_StartWS = value;
				if (_StartWS != null)
				{
					_StartWS.Click += StartWS_Click;
				}
			}
		}
		public virtual System.Windows.Forms.MenuStrip MainMenu1 {
			[global::System.Diagnostics.DebuggerNonUserCode]
			get { return _MainMenu1; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set { _MainMenu1 = value; }
		}
	}
}
