using System.Windows.Forms;
namespace TestXComm31
{
	internal partial class Form1 : System.Windows.Forms.Form
	{
		public virtual AxDrive_Xcomm.AxXComm XComm1
		{
			get => _XComm1;
			set
			{
				if (_XComm1 != null)
				{
					_XComm1.XCommRX -= XComm1_XCommRX;
					_XComm1.SubWatchdogHotel -= XComm1_SubWatchdogHotel;
					_XComm1.StatusAux -= XComm1_StatusAux;
					_XComm1.SOSalarm -= XComm1_SOSalarm;
					_XComm1.ReadCardB -= XComm1_ReadCardB;
					_XComm1.RemovedCardTV -= XComm1_RemovedCardTV;
					_XComm1.ReadCardA -= XComm1_ReadCardA;
					_XComm1.ReadCardTV -= XComm1_ReadCardTV;
					_XComm1.ReadBarCode -= XComm1_ReadBarCode;
					_XComm1.ReadCardEvent -= XComm1_ReadCardEvent;
					_XComm1.CardReadError -= XComm1_CardReadError;
					_XComm1.CardPasswordError -= XComm1_CardPasswordError;
					_XComm1.XCommFault -= XComm1_XCommFault;
					_XComm1.CardCodeIError -= XComm1_CardCodeIError;
					_XComm1.CardInserted -= XComm1_CardInserted;
					_XComm1.RemoteCardDelayed -= XComm1_RemoteCardDelayed;
					_XComm1.CardDelayed -= XComm1_CardDelayed;
					_XComm1.MemoryDeleted -= XComm1_MemoryDeleted;
					_XComm1.MemoryStored -= XComm1_MemoryStored;
					_XComm1.CardDeleted -= XComm1_CardDeleted;
					_XComm1.DSPSwitchStatus -= XComm1_DSPSwitchStatus;
					_XComm1.PlayerMsg -= XComm1_PlayerMsg;
					_XComm1.ResetButtonDSPEvent -= XComm1_ResetButtonDSPEvent;
					_XComm1.OutCardA -= XComm1_OutCardA;
					_XComm1.CardStored -= XComm1_CardStored;
					_XComm1.MailMessage -= XComm1_MailMessage;
					_XComm1.DisplayRead -= XComm1_DisplayRead;
					_XComm1.ReadPassword -= XComm1_ReadPassword;
					_XComm1.SMSCommandLevel3 -= XComm1_SMSCommandLevel3;
					_XComm1.SMSCommandLevel2 -= XComm1_SMSCommandLevel2;
					_XComm1.IRcode -= XComm1_IRcode;
					_XComm1.ReadSMS -= XComm1_ReadSMS;
					_XComm1.Intrusion -= XComm1_Intrusion;
					_XComm1.VideoMotionAlarm -= XComm1_VideoMotionAlarm;
					_XComm1.ReadSocket -= XComm1_ReadSocket;
					_XComm1.InCardA -= XComm1_InCardA;
					_XComm1.ReadAIRQuality -= XComm1_ReadAIRQuality;
					_XComm1.FireEvent -= XComm1_FireEvent;
					_XComm1.HPReadLogCard -= XComm1_HPReadLogCard;
					_XComm1.AdditionalData -= XComm1_AdditionalData;
					_XComm1.ReadCardRecorder -= XComm1_ReadCardRecorder;
					_XComm1.DeletedAllTransitions -= XComm1_DeletedAllTransitions;
					_XComm1.ReadLogCassaforteEvent -= XComm1_ReadLogCassaforteEvent;
					_XComm1.ReadLogCardEvent -= XComm1_ReadLogCardEvent;
					_XComm1.ReadDimmerEvent -= XComm1_ReadDimmerEvent;
					_XComm1.Autocut -= XComm1_Autocut;
					_XComm1.ReadNumTransitions -= XComm1_ReadNumTransitions;
					_XComm1.Watchdog -= XComm1_Watchdog;
				}

				_XComm1 = value;

				if (_XComm1 != null)
				{
					_XComm1.XCommRX += XComm1_XCommRX;
					_XComm1.SubWatchdogHotel += XComm1_SubWatchdogHotel;
					_XComm1.StatusAux += XComm1_StatusAux;
					_XComm1.SOSalarm += XComm1_SOSalarm;
					_XComm1.ReadCardB += XComm1_ReadCardB;
					_XComm1.RemovedCardTV += XComm1_RemovedCardTV;
					_XComm1.ReadCardA += XComm1_ReadCardA;
					_XComm1.ReadCardTV += XComm1_ReadCardTV;
					_XComm1.ReadBarCode += XComm1_ReadBarCode;
					_XComm1.ReadCardEvent += XComm1_ReadCardEvent;
					_XComm1.CardReadError += XComm1_CardReadError;
					_XComm1.CardPasswordError += XComm1_CardPasswordError;
					_XComm1.XCommFault += XComm1_XCommFault;
					_XComm1.CardCodeIError += XComm1_CardCodeIError;
					_XComm1.CardInserted += XComm1_CardInserted;
					_XComm1.RemoteCardDelayed += XComm1_RemoteCardDelayed;
					_XComm1.CardDelayed += XComm1_CardDelayed;
					_XComm1.MemoryDeleted += XComm1_MemoryDeleted;
					_XComm1.MemoryStored += XComm1_MemoryStored;
					_XComm1.CardDeleted += XComm1_CardDeleted;
					_XComm1.DSPSwitchStatus += XComm1_DSPSwitchStatus;
					_XComm1.PlayerMsg += XComm1_PlayerMsg;
					_XComm1.ResetButtonDSPEvent += XComm1_ResetButtonDSPEvent;
					_XComm1.OutCardA += XComm1_OutCardA;
					_XComm1.CardStored += XComm1_CardStored;
					_XComm1.MailMessage += XComm1_MailMessage;
					_XComm1.DisplayRead += XComm1_DisplayRead;
					_XComm1.ReadPassword += XComm1_ReadPassword;
					_XComm1.SMSCommandLevel3 += XComm1_SMSCommandLevel3;
					_XComm1.SMSCommandLevel2 += XComm1_SMSCommandLevel2;
					_XComm1.IRcode += XComm1_IRcode;
					_XComm1.ReadSMS += XComm1_ReadSMS;
					_XComm1.Intrusion += XComm1_Intrusion;
					_XComm1.VideoMotionAlarm += XComm1_VideoMotionAlarm;
					_XComm1.ReadSocket += XComm1_ReadSocket;
					_XComm1.InCardA += XComm1_InCardA;
					_XComm1.ReadAIRQuality += XComm1_ReadAIRQuality;
					_XComm1.FireEvent += XComm1_FireEvent;
					_XComm1.HPReadLogCard += XComm1_HPReadLogCard;
					_XComm1.AdditionalData += XComm1_AdditionalData;
					_XComm1.ReadCardRecorder += XComm1_ReadCardRecorder;
					_XComm1.DeletedAllTransitions += XComm1_DeletedAllTransitions;
					_XComm1.ReadLogCassaforteEvent += XComm1_ReadLogCassaforteEvent;
					_XComm1.ReadLogCardEvent += XComm1_ReadLogCardEvent;
					_XComm1.ReadDimmerEvent += XComm1_ReadDimmerEvent;
					_XComm1.Autocut += XComm1_Autocut;
					_XComm1.ReadNumTransitions += XComm1_ReadNumTransitions;
					_XComm1.Watchdog += XComm1_Watchdog;
				}
			}
		}
		public virtual TextBox IndCass { get; set; }
		public virtual Button WriteCode { get; set; }
		public virtual Button Command9 { get; set; }
		public virtual Button Command10 { get; set; }
		public virtual Button Command11 { get; set; }
		public virtual Label Shape3 { get; set; }
		public virtual GroupBox Frame2 { get; set; }
		public virtual TextBox Text5 { get; set; }
		public virtual CheckBox Check1 { get; set; }
		public virtual Label Label1 { get; set; }
		public virtual Label Label5 { get; set; }
		public virtual Label Label6 { get; set; }
		public virtual Label Label7 { get; set; }
		public virtual Label Shape2 { get; set; }
		public virtual GroupBox Frame1 { get; set; }
		public virtual Button Command7
		{
			get => _Command7;
			set
			{
				if (_Command7 != null) _Command7.Click -= Command7_Click;
				_Command7 = value;
				if (_Command7 != null) _Command7.Click += Command7_Click;
			}
		}
		public virtual TextBox NumInput { get; set; }
		public virtual Button Command6
		{
			get => _Command6;
			set
			{
				if (_Command6 != null) _Command6.Click -= Command6_Click;
				_Command6 = value;
				if (_Command6 != null) _Command6.Click += Command6_Click;
			}
		}
		public virtual Button Command5
		{
			get => _Command5;
			set
			{
				if (_Command5 != null) _Command5.Click -= Command5_Click;
				_Command5 = value;
				if (_Command5 != null) _Command5.Click += Command5_Click;
			}
		}
		public virtual Button Command4
		{
			get => _Command4;
			set
			{
				if (_Command4 != null) _Command4.Click -= Command4_Click;
				_Command4 = value;
				if (_Command4 != null) _Command4.Click += Command4_Click;
			}
		}
		public virtual Timer Timer1
		{
			get => _Timer1;
			set
			{
				if (_Timer1 != null) _Timer1.Tick -= Timer1_Tick;
				_Timer1 = value;
				if (_Timer1 != null) _Timer1.Tick += Timer1_Tick;
			}
		}
	}
}
