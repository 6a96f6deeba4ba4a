/*
 * Sends operator commands from buttons, menus and input boxes to the XComm1 control, and turns the
 * control's events into lines in List1 or colours on labels. Command handlers read an address from
 * Text2 (reader or CPU) or Text5 (display) with Val, round it, and convert it to short or int
 * under checked arithmetic, so a value out of range throws OverflowException instead of wrapping.
 * Many commands also pass a local value of 1 and the shared LocPassW by reference. Event handlers
 * decode card error codes and the bit fields of status bytes into Italian messages. The CountCard
 * field links ReadTrans_Click and XComm1_ReadLogCardEvent: the button resets it, each log record
 * adds one, and the end marker prints the total and resets it.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.Compatibility.VB6;
using System;
using System.Drawing;
using System.Windows.Forms;

namespace TestXComm31
{
	internal partial class Form1 : System.Windows.Forms.Form
	{
		/// <summary>
		/// Logs a card read on reader A: an optional master/reader line, then the card line, then
		/// one line for each error code it recognises.
		/// </summary>
		private void XComm1_ReadCardA(object eventSender, AxDrive_Xcomm.__XComm_ReadCardAEvent eventArgs)
		{
			string strMaster, strLocal;
			// optValue1 is split by digit position, so it is used only when positive; for zero or
			// a negative value the master/reader line is skipped.
			if (eventArgs.optValue1 > 0)
			{
				strMaster = Conversions.ToString(0);
				strLocal = Conversions.ToString(0);
				// Example: optValue1 = 302 gives "302", so master is "3" (one char from position
				// 1) and the local reader is "02" (two chars from position 2). For 5, master is
				// "5" and Mid past the end yields an empty local string. The "0" values set just
				// above are always overwritten.
				strMaster = Strings.Mid(Strings.Trim(Conversions.ToString(eventArgs.optValue1)), 1, 1);
				strLocal = Strings.Mid(Strings.Trim(Conversions.ToString(eventArgs.optValue1)), 2, 2);
				List1.Items.Add("Indirizzo Lettore " + strLocal + " Connesso al Master " + strMaster);
			}
			List1.Items.Add("Lettore < A > Passaggio Carta n. " + Strings.Trim(Conversions.ToString(eventArgs.numCard)) + "  Locale n. " + Strings.Trim(Conversions.ToString(eventArgs.v_Address)) + "  Scadenza Card " + eventArgs.dataScad + " - Ore " + eventArgs.hourScad);
			// Only the listed codes add a second line; 0 or any other value leaves just the card
			// line.
			switch (eventArgs.cardError)
			{
				case 9:
					List1.Items.Add("Errore Password");
					break;
				case 17:
					List1.Items.Add("Errore lettura");
					break;
				case 32:
					List1.Items.Add("Carta Disabilitata");
					break;
				case 33:
					List1.Items.Add("Errore Codice Impianto");
					break;
				case 64:
					List1.Items.Add("Carta Fuori Orario");
					break;
				case 65:
					List1.Items.Add("Errore lettura Password");
					break;
				case 96:
					List1.Items.Add("Cliente in camera");
					break;
				case 128:
					List1.Items.Add("Carta Scaduta");
					break;
				case 129:
					List1.Items.Add("Transponder Presente");
					break;
				case 160:
					List1.Items.Add("Carta abilitata per l'altro Accesso del locale");
					break;
				case 192:
					List1.Items.Add("Accesso Negato per cassaforte aperta");
					break;
			}
		}
		/// <summary>
		/// Reader B logs like reader A but joins expiry date and hour with "/", skips the master
		/// split, and recognises only six of the error codes.
		/// </summary>
		private void XComm1_ReadCardB(object eventSender, AxDrive_Xcomm.__XComm_ReadCardBEvent eventArgs)
		{
			List1.Items.Add("Lettore < B > Passaggio Carta n. " + Strings.Trim(Conversions.ToString(eventArgs.numCard)) + "  Locale n. " + Strings.Trim(Conversions.ToString(eventArgs.v_Address)) + "  Scadenza Card " + eventArgs.dataScad + "/" + eventArgs.hourScad);
			switch (eventArgs.cardError)
			{
				case 32:
					List1.Items.Add("Carta Disabilitata");
					break;
				case 64:
					List1.Items.Add("Carta Fuori Orario");
					break;
				case 96:
					List1.Items.Add("Cliente in camera");
					break;
				case 128:
					List1.Items.Add("Carta Scaduta");
					break;
				case 160:
					List1.Items.Add("Carta abilitata per l'altro Accesso del locale");
					break;
				case 192:
					List1.Items.Add("Accesso Negato per cassaforte aperta");
					break;
			}
		}
		private void XComm1_StatusAux(object eventSender, AxDrive_Xcomm.__XComm_StatusAuxEvent eventArgs)
		{
			int bit;
			int v;
			int cnt;
			// Status events for any address other than the one in Text2 are ignored; an empty or
			// non-numeric Text2 gives Val 0.
			if (Conversion.Val(Text2.Text) != eventArgs.v_Address)
			{
				return;
			}
			// Only the first character of data is used, as a byte of flags; an empty data string
			// makes Asc throw ArgumentException.
			v = Strings.Asc(Strings.Mid(eventArgs.data, 1, 1));
			bit = 1;
			// Controlla lo stato e lo accende opportunamente
			for (cnt = 0; cnt <= 6; cnt += 1)
			{
				// Bits 0 to 6 drive lblFlag1[0..6] on Form4; bit 7 is not shown. Example: v = 5
				// (binary 101) turns flags 0 and 2 green (OLE 0xff00) and the rest white. The mask
				// doubles each pass: 1, 2, 4 ... 64.
				if ((v & bit) != 0)
					My.MyProject.Forms.Form4.lblFlag1[(short)cnt].BackColor = ColorTranslator.FromOle(0xff00);
				else
				{
					My.MyProject.Forms.Form4.lblFlag1[(short)cnt].BackColor = ColorTranslator.FromOle(0xffffff);
				}
				bit = checked(bit * 2);
			}
		}
		/// <summary>
		/// Requests the transition count for the address in Text2; the count is logged by
		/// XComm1_ReadNumTransitions.
		/// </summary>
		public void NumTrans_Click(object eventSender, System.EventArgs eventArgs)
		{
			short tmpLoc = 1;
			XComm1.ReadNumTransAux(checked((short)Math.Round(Conversion.Val(Text2.Text))), ref tmpLoc);
		}
		private void XComm1_ReadNumTransitions(object eventSender, AxDrive_Xcomm.__XComm_ReadNumTransitionsEvent eventArgs)
		{
			List1.Items.Add("Locale n. " + Conversions.ToString(eventArgs.v_Address) + "  Transazioni presenti n. " + Conversions.ToString(eventArgs.numTrans));
		}
		public void ReadTrans_Click(object eventSender, System.EventArgs eventArgs)
		{
			// Reset before the request so the total printed at the end marker counts only this
			// read.
			CountCard = 0;
			int tmpLoc = 1;
			XComm1.ReadLogCard(checked((int)Math.Round(Conversion.Val(Text2.Text))), ref tmpLoc);
		}
		/// <summary>
		/// Handles one log record at a time; endCard marks the end of the sequence rather than a
		/// record.
		/// </summary>
		private void XComm1_ReadLogCardEvent(object eventSender, AxDrive_Xcomm.__XComm_ReadLogCardEvent eventArgs)
		{
			string Extract, strMessage, strState;
			string strTmp = "";

			if (!eventArgs.endCard)
			{
				CountCard = checked(CountCard + 1);

				// Bits 4 to 6 (mask 112) hold a result code in steps of 16. Every combination is
				// covered, so strTmp is always set. Both 32 and 112 print the out-of-hours text.
				if ((eventArgs.status & 112) == 0)
					strTmp = "Carta Valida";
				if ((eventArgs.status & 112) == 16)
					strTmp = "Carta Disabilitata";
				if ((eventArgs.status & 112) == 32)
					strTmp = "Carta fuori orario";
				if ((eventArgs.status & 112) == 48)
					strTmp = "Negato per cliente in camera";
				if ((eventArgs.status & 112) == 64)
					strTmp = "Carta scaduta";
				if ((eventArgs.status & 112) == 80)
					strTmp = "Disabilitata per il lettore";
				if ((eventArgs.status & 112) == 96)
					strTmp = "Errore codice impianto";
				if ((eventArgs.status & 112) == 112)
					strTmp = "Carta fuori orario";

				// Bit 7 picks the record layout: clear means a reader passage, set means a pocket
				// record whose low bits mean something different.
				if ((eventArgs.status & 128) == 0)
				{

					strMessage = "000";
					// The low three bits become a three-char input string, with "1" at the
					// position of the single set bit. Example: status & 7 = 2 gives Left("000",1)
					// + "1" + Right("000",1) = "010". Values 0, 3, 5, 6 and 7 leave "000".
					if ((eventArgs.status & 7) == 1)
						strMessage = Strings.Left(strMessage, 0) + "1" + Strings.Right(strMessage, checked(strMessage.Length - 1));
					if ((eventArgs.status & 7) == 2)
						strMessage = Strings.Left(strMessage, 1) + "1" + Strings.Right(strMessage, checked(strMessage.Length - 2));
					if ((eventArgs.status & 7) == 4)
						strMessage = Strings.Left(strMessage, 2) + "1" + Strings.Right(strMessage, checked(strMessage.Length - 3));

					// In reader records bit 3 selects reader A or B.
					if ((eventArgs.status & 8) == 0)
						Extract = "A";
					else
					{
						Extract = "B";
					}
					List1.Items.Add("Ext.Reader " + Extract + "  Card n. " + Strings.Trim(Conversions.ToString(eventArgs.card)) + "  " + eventArgs.xHour + "  " + eventArgs.xDate + "  Input  -> " + strMessage + "   " + strTmp);
				}
				else
				{
					// In pocket records bit 0 selects A or B, bit 1 present or extracted, and bit
					// 2 the switch value. Example: status 147 (0x93) gives code 16 "Carta
					// Disabilitata", pocket B, "Extract", switch "0".
					if ((eventArgs.status & 1) == 0)
						Extract = "A";
					else
					{
						Extract = "B";
					}
					if ((eventArgs.status & 2) == 0)
						strState = "Present";
					else
					{
						strState = "Extract";
					}
					if ((eventArgs.status & 4) == 0)
						strMessage = "0";
					else
					{
						strMessage = "1";
					}
					List1.Items.Add("Pocket " + Extract + " Card n. " + Strings.Trim(Conversions.ToString(eventArgs.card)) + " " + strState + " " + eventArgs.xHour + "  " + eventArgs.xDate + "  Switch -> " + strMessage + "   " + strTmp);
				}
			}
			else
			{
				// Prints the records counted since the last reset, then clears the counter for the
				// next read.
				List1.Items.Add("Fine Log Storico, Totale log letti n. " + Strings.Trim(Conversions.ToString(CountCard)));
				CountCard = 0;
			}
		}
		public void Deletetrans_Click(object eventSender, System.EventArgs eventArgs)
		{
			int tmpLoc = 1;
			// Clears the stored log of the address in Text2, sending LocPassW with the request.
			XComm1.DeleteAllMemoryAux(checked((int)Math.Round(Conversion.Val(Text2.Text))), ref tmpLoc, ref LocPassW);
		}
		private void XComm1_DeletedAllTransitions(object eventSender, AxDrive_Xcomm.__XComm_DeletedAllTransitionsEvent eventArgs)
		{
			List1.Items.Add("Log cancellati su CPU n. " + Conversions.ToString(eventArgs.v_Address));
		}
		public void LocMessage_Click(object eventSender, System.EventArgs eventArgs)
		{
			string MLoc;
			// Left(text, 0) is empty, so the default is just the title text. Cancelling the box
			// returns an empty string, which is still sent.
			MLoc = Interaction.InputBox("Inserire il Messaggio",
			"Messaggio Vocale Locale", (Strings.Left("Messaggio Vocale locale", 0) + "Messaggio Vocale locale"), -1, -1);
			short tmpFlag = 0;
			XComm1.LocalVoice(MLoc, ref tmpFlag);
		}
		public void NetMessage_Click(object eventSender, System.EventArgs eventArgs)
		{
			string MNet;
			// Works like the local message, but the text goes to VoiceOnTheNet.
			MNet = Interaction.InputBox("Inserire il Messaggio",
			"Messaggio Vocale Networks", (Strings.Left("Messaggio Vocale Networks", 0) + "Messaggio Vocale Networks"), -1, -1);
			short tmpFlag = 0;
			XComm1.VoiceOnTheNet(MNet, ref tmpFlag);
		}
		public void LedOff_Click(object eventSender, System.EventArgs eventArgs)
		{
			// An empty LocPassW only shows a notice here.
			if (Operators.CompareString(LocPassW, "", false) == 0)
				Interaction.MsgBox("Inserire una password valita!", MsgBoxStyle.Information, null);
			int tmpLee;
			tmpLee = 0;
			short tmpFlag, tmpPos, tmpLoc;
			tmpFlag = 0;
			// The LED commands differ only in the first value (0 off, 1 on) and the flag; the
			// position always comes from Text2.
			tmpPos = checked((short)Math.Round(Conversion.Val(Text2.Text)));
			tmpLoc = 1;
			XComm1.SetLedPRX((short)tmpLee, ref tmpFlag, ref tmpPos, ref tmpLoc, ref LocPassW);
		}
		public void LedON_Click(object eventSender, System.EventArgs eventArgs)
		{
			if (Operators.CompareString(LocPassW, "", false) == 0)
				Interaction.MsgBox("Inserire una password valita!", MsgBoxStyle.Information, null);
			int tmpLee;
			tmpLee = 1;
			short tmpFlag, tmpPos, tmpLoc;
			tmpFlag = 0;
			tmpPos = checked((short)Math.Round(Conversion.Val(Text2.Text)));
			tmpLoc = 1;
			XComm1.SetLedPRX((short)tmpLee, ref tmpFlag, ref tmpPos, ref tmpLoc, ref LocPassW);
		}
		public void FlashFast_Click(object eventSender, System.EventArgs eventArgs)
		{
			int tmpLee;
			// The two flash commands send 6 or 5 with flag 2 and skip the password notice.
			tmpLee = 6;
			short tmpFlag, tmpPos, tmpLoc;
			tmpFlag = 2;
			tmpPos = checked((short)Math.Round(Conversion.Val(Text2.Text)));
			tmpLoc = 1;
			XComm1.SetLedPRX((short)tmpLee, ref tmpFlag, ref tmpPos, ref tmpLoc, ref LocPassW);
		}
		public void FlashSlow_Click(object eventSender, System.EventArgs eventArgs)
		{
			int tmpLee;
			tmpLee = 5;
			short tmpFlag, tmpPos, tmpLoc;
			tmpFlag = 2;
			tmpPos = checked((short)Math.Round(Conversion.Val(Text2.Text)));
			tmpLoc = 1;
			XComm1.SetLedPRX((short)tmpLee, ref tmpFlag, ref tmpPos, ref tmpLoc, ref LocPassW);
		}
		public void Photo_Click(object eventSender, System.EventArgs eventArgs)
		{
			// The Photo1 form is shown before its Picture1 handle is read, and that window handle
			// is passed as an int so the control can draw into it.
			My.MyProject.Forms.Photo1.Show();
			int handle;
			handle = My.MyProject.Forms.Photo1.Picture1.Handle.ToInt32();
			string tmpPath;
			// Passed by reference, so after the call tmpPath holds whatever value the control
			// writes back.
			tmpPath = "C:\\Test Comando Photo da XComm";
			short cameraMode;
			cameraMode = 1;
			XComm1.MyVideo(handle, ref tmpPath, ref cameraMode);
		}
		public void PhotoWS_Click(object eventSender, System.EventArgs eventArgs)
		{
			My.MyProject.Forms.Photo1.Show();
			int handle;
			handle = My.MyProject.Forms.Photo1.Picture1.Handle.ToInt32();
			string tmpPath;
			tmpPath = "C:\\Test Comando Photo da XComm";
			// Same as Photo_Click but uses the overload without a camera mode.
			XComm1.MyVideo(handle, ref tmpPath);
		}
		private void Form1_FormClosed(object eventSender, System.Windows.Forms.FormClosedEventArgs eventArgs)
		{
			int DBSrv;
			DBSrv = 1;
			short FlagVideo;
			FlagVideo = 1;
			string strMessage;
			strMessage = Conversions.ToString(0);
			// On close the process flag is sent with 1, 1 and "0", and then the Photo1 window
			// opened by the photo commands is closed.
			XComm1.Ext_Process_Flag((short)DBSrv, ref FlagVideo, ref strMessage);
			My.MyProject.Forms.Photo1.Close();
		}
		public void FrameCap_Click(object eventSender, System.EventArgs eventArgs)
		{
			string fileOut;
			// The frame capture sends a fixed output name and the local value 1.
			fileOut = "C:\\Test Comando Frame da Obj XComm";
			short tmpLoc = 1;
			XComm1.FrameCapture(fileOut, ref tmpLoc);
		}
		public void Capture_Renamed_Click(object eventSender, System.EventArgs eventArgs)
		{
			string fileOut;
			fileOut = "C:\\Test Video capture da Obj XComm";
			short tmpLoc = 1;
			// The first argument, 10, goes to VideoCapture together with the output name.
			XComm1.VideoCapture(10, ref fileOut, ref tmpLoc);
		}
		public void Lower_Click(object eventSender, System.EventArgs eventArgs)
		{
			string strTmp;
			short LoLim;
			strTmp = Interaction.InputBox("Inserire il limite inferiore del Motion control",
			"Motion Control", "10", -1, -1);
			// Val reads the leading number of the input, so "12abc" gives 12 and an empty or
			// cancelled box gives 0; the checked cast throws above 32767.
			LoLim = checked((short)Math.Round(Conversion.Val(strTmp)));
			short tmpLoc = 1;
			XComm1.SetLowerLimit(LoLim, ref tmpLoc);
		}
		public void Upper_Click(object eventSender, System.EventArgs eventArgs)
		{
			string strTmp;
			short LoLim;
			strTmp = Interaction.InputBox("Inserire il limite superiore del Motion control",
			"Motion Control", "25", -1, -1);
			// The local is named LoLim but holds the upper limit sent to SetUpperLimit.
			LoLim = checked((short)Math.Round(Conversion.Val(strTmp)));
			short tmpLoc = 1;
			XComm1.SetUpperLimit(LoLim, ref tmpLoc);
		}
		private void XComm1_VideoMotionAlarm(object eventSender, AxDrive_Xcomm.__XComm_VideoMotionAlarmEvent eventArgs)
		{
			// Logs the host name, IP and srv value carried by a motion alarm event.
			List1.Items.Add("Video Motion Alarm   Nome Host  = " + eventArgs.hostname + "  IP Host  = " + eventArgs.hostIP + " - Srv = " + Strings.Trim(Conversions.ToString((int)eventArgs.srv)));
		}
		public void BackLight_Click(object eventSender, System.EventArgs eventArgs)
		{
			short tmp_cmd, Tempo, l_addr;
			// The menu index picks the command; indices 0 and 1 send "0" or "1" with 2, and index
			// 2 sends "2" with 0x1e (30). Tempo comes from Text5 in every case, and other indices
			// send nothing.
			switch (BackLight.GetIndex((ToolStripMenuItem)eventSender))
			{
				case 0 /*BL Off */:
					tmp_cmd = 0x2;
					Tempo = checked((short)Math.Round(Conversion.Val(Text5.Text)));
					l_addr = 1;
					XComm1.WriteDSPBackLight(Conversions.ToString(0), ref tmp_cmd, ref Tempo, ref l_addr, ref LocPassW);
					break;
				case 1 /*BL On */:
					tmp_cmd = 0x2;
					l_addr = 1;
					Tempo = checked((short)Math.Round(Conversion.Val(Text5.Text)));
					XComm1.WriteDSPBackLight(Conversions.ToString(1), ref tmp_cmd, ref Tempo, ref l_addr, ref LocPassW);
					break;
				case 2 /*BL 30 Sec. */:
					tmp_cmd = 0x1e;
					l_addr = 1;
					Tempo = checked((short)Math.Round(Conversion.Val(Text5.Text)));
					XComm1.WriteDSPBackLight(Conversions.ToString(2), ref tmp_cmd, ref Tempo, ref l_addr, ref LocPassW);
					break;
			}
		}
		public void Buzzer_Click(object eventSender, System.EventArgs eventArgs)
		{
			short tmp_cmd, Tempo, l_addr;
			// Menu index and sent code differ here: index 1 sends "3" and index 2 sends "2", and
			// all three cases pass 2.
			switch (Buzzer.GetIndex((ToolStripMenuItem)eventSender))
			{
				case 0 /*Off */:
					tmp_cmd = 0x2;
					Tempo = checked((short)Math.Round(Conversion.Val(Text5.Text)));
					l_addr = 1;
					XComm1.WriteDSPBuzzer(Conversions.ToString(0), ref tmp_cmd, ref Tempo, ref l_addr, ref LocPassW);
					break;
				case 1 /*ON Bistabile */:
					tmp_cmd = 0x2;
					l_addr = 1;
					Tempo = checked((short)Math.Round(Conversion.Val(Text5.Text)));
					XComm1.WriteDSPBuzzer(Conversions.ToString(3), ref tmp_cmd, ref Tempo, ref l_addr, ref LocPassW);
					break;
				case 2 /*ON Monostabile*/:
					tmp_cmd = 0x2;
					l_addr = 1;
					Tempo = checked((short)Math.Round(Conversion.Val(Text5.Text)));
					XComm1.WriteDSPBuzzer(Conversions.ToString(2), ref tmp_cmd, ref Tempo, ref l_addr, ref LocPassW);
					break;
			}
		}
		public void Righe4_Click(object eventSender, System.EventArgs eventArgs)
		{
			short row_num, row_on, row_inv, song, Tempo, mode, dsp_addr, l_addr;
			string row1, row2, row3, row4;
			// Cases 0 to 2 write one, three or four rows; 5 to 7 do the same with a suffix in the
			// last row; 3 and 4 send a setting string; 8 writes four rows with song, Tempo and
			// mode set to 0.
			switch (Righe4.GetIndex((ToolStripMenuItem)eventSender))
			{
				case 0 /* ON 1 Riga*/:
					row1 = "  ***  XCOMM  ***";
					row_num = 1;
					row_on = 0;
					row_inv = 0;
					song = 2;
					Tempo = 1;
					mode = 2;
					dsp_addr = checked((short)Math.Round(Conversion.Val(Text5.Text)));
					l_addr = 1;
					XComm1.DSPWriteMsg(row1, ref row_num, ref row_on, ref row_inv, ref song, ref Tempo, ref mode, ref dsp_addr, ref l_addr, ref LocPassW);
					break;
				case 1 /* ON 3 Righe*/:
					row1 = "  ***  Riga1  ***";
					row2 = "       RIGA2";
					row3 = "       RIGA3";
					row_on = 0;
					row_inv = 0;
					song = 2;
					Tempo = 1;
					mode = 2;
					dsp_addr = checked((short)Math.Round(Conversion.Val(Text5.Text)));
					l_addr = 1;
					XComm1.DSPWrite3Msg(row1, ref row2, ref row3, ref row_on, ref row_inv, ref song, ref Tempo, ref mode, ref dsp_addr, ref l_addr, ref LocPassW);
					break;
				case 2 /* ON 4 Righe*/:
					row1 = "  ***  RIGA1  ***";
					row2 = "       RIGA2";
					row3 = "       RIGA3";
					row4 = "       RIGA4";
					row_on = 0;
					row_inv = 0;
					song = 2;
					Tempo = 1;
					mode = 2;
					dsp_addr = checked((short)Math.Round(Conversion.Val(Text5.Text)));
					l_addr = 1;
					XComm1.DSPWrite4Msg(row1, ref row2, ref row3, ref row4, ref row_on, ref row_inv, ref song, ref Tempo, ref mode, ref dsp_addr, ref l_addr, ref LocPassW);
					break;
				case 3 /* ON 0 */:
					dsp_addr = checked((short)Math.Round(Conversion.Val(Text5.Text)));
					l_addr = 1;
					// When IH returns false, AbilitaConfigDSP(1) runs before the setting is
					// written.
					if (!XComm1.IH(57, ref dsp_addr, ref l_addr))
					{
						AbilitaConfigDSP(1);
					}
					row1 = "\u001f\u0004";
					// dsp_addr and l_addr were passed by reference to IH, so they are read again
					// to send the setting with values taken from the inputs.
					dsp_addr = checked((short)Math.Round(Conversion.Val(Text5.Text)));
					l_addr = 1;
					XComm1.WriteDSPSetting(row1, ref dsp_addr, ref l_addr, ref LocPassW);
					break;
				case 4 /* ON 1*/:
					dsp_addr = checked((short)Math.Round(Conversion.Val(Text5.Text)));
					l_addr = 1;
					if (!XComm1.IH(57, ref dsp_addr, ref l_addr))
					{
						AbilitaConfigDSP(1);
					}
					row1 = "\u001f\0";
					dsp_addr = checked((short)Math.Round(Conversion.Val(Text5.Text)));
					l_addr = 1;
					XComm1.WriteDSPSetting(row1, ref dsp_addr, ref l_addr, ref LocPassW);
					break;
				case 5 /* ON 1 + Dup */:
					// Left(..., 20) pads the text to exactly 20 characters, so the three-char
					// suffix always starts at column 21: 17 chars of text plus 3 spaces, then
					// "133".
					row1 = Strings.Left("  ***  XCOMM  ***                    ", 20) + "133";
					row_num = 1;
					row_on = 0;
					row_inv = 0;
					song = 2;
					Tempo = 1;
					mode = 2;
					dsp_addr = checked((short)Math.Round(Conversion.Val(Text5.Text)));
					l_addr = 1;
					XComm1.DSPWriteMsg(row1, ref row_num, ref row_on, ref row_inv, ref song, ref Tempo, ref mode, ref dsp_addr, ref l_addr, ref LocPassW);
					break;
				case 6 /* ON 3 Righe + Dup*/:
					row1 = "  ***  XCOMM  ***";
					row2 = "       RIGA2";
					row3 = Strings.Left("       RIGA3                    ", 20) + "113";
					row_on = 0;
					row_inv = 0;
					song = 2;
					Tempo = 1;
					mode = 2;
					dsp_addr = checked((short)Math.Round(Conversion.Val(Text5.Text)));
					l_addr = 1;
					XComm1.DSPWrite3Msg(row1, ref row2, ref row3, ref row_on, ref row_inv, ref song, ref Tempo, ref mode, ref dsp_addr, ref l_addr, ref LocPassW);
					break;
				case 7 /* ON 4 Righe + Dup*/:
					row1 = "       RIGA1";
					row2 = "       RIGA2";
					row3 = "       RIGA3";
					row4 = Strings.Left("       RIGA4                    ", 20) + "100";
					row_on = 0;
					row_inv = 0;
					song = 2;
					Tempo = 1;
					mode = 2;
					dsp_addr = checked((short)Math.Round(Conversion.Val(Text5.Text)));
					l_addr = 1;
					XComm1.DSPWrite4Msg(row1, ref row2, ref row3, ref row4, ref row_on, ref row_inv, ref song, ref Tempo, ref mode, ref dsp_addr, ref l_addr, ref LocPassW);
					break;
				case 8:
					dsp_addr = checked((short)Math.Round(Conversion.Val(Text5.Text)));
					l_addr = 1;
					if (!XComm1.IH(57, ref dsp_addr, ref l_addr))
					{
						AbilitaConfigDSP(1);
					}
					row1 = "Building Automation";
					row2 = "       DSP 5.0       ";
					row3 = "  ACCESS CONTROL";
					// Twenty spaces followed by "T06" place the suffix at the same column 21 as
					// the other suffixed rows.
					row4 = Strings.Left("                    ", 20) + "T06";
					row_on = 0;
					row_inv = 0;
					song = 0;
					Tempo = 0;
					mode = 0;
					dsp_addr = checked((short)Math.Round(Conversion.Val(Text5.Text)));
					l_addr = 1;
					XComm1.DSPWrite4Msg(row1, ref row2, ref row3, ref row4, ref row_on, ref row_inv, ref song, ref Tempo, ref mode, ref dsp_addr, ref l_addr, ref LocPassW);
					break;
			}
		}
		private void XComm1_DisplayRead(object eventSender, AxDrive_Xcomm.__XComm_DisplayReadEvent eventArgs)
		{
			// The event index is 1-based while Text_Renamed is 0-based; an index of 0 or above the
			// array size throws.
			Text_Renamed[checked((short)(eventArgs.index - 1))].Text = eventArgs.msg;
		}
		private void LblF_Click(object eventSender, System.EventArgs eventArgs)
		{
			// The label index is 0-based and is sent as button number Index + 1, so F1 is button
			// 1.
			short Index = LblF.GetIndex((Label)eventSender);
			// Reset della Label corrispondente a F1 o F2 etc! Aggiorna il Display DSP PC!
			short dspAddr = checked((short)Math.Round(Conversion.Val(Text5.Text)));
			short tmpLoc = 1;
			XComm1.ResetButtonDSP(checked((short)(Index + 1)), ref dspAddr, ref tmpLoc, ref LocPassW);
		}
		private void XComm1_ResetButtonDSPEvent(object eventSender, AxDrive_Xcomm.__XComm_ResetButtonDSPEvent eventArgs)
		{
			List1.Items.Add("Reset Tasto effettuato su DSP n. " + Conversions.ToString((int)eventArgs.v_Address));
		}
		private void XComm1_DSPSwitchStatus(object eventSender, AxDrive_Xcomm.__XComm_DSPSwitchStatusEvent eventArgs)
		{
			bool stato;
			// Switch states are shown only for the display whose address is in Text5.
			if (eventArgs.ind != Conversion.Val(Text5.Text)) return;
			// Flags f1 to f4 map to LblF[0] to LblF[3]: lime when set, white when clear.
			stato = eventArgs.f1;
			if (stato)
				LblF[0].BackColor = Color.Lime;
			else
			{
				LblF[0].BackColor = Color.White;
			}
			stato = eventArgs.f2;
			if (stato)
				LblF[1].BackColor = Color.Lime;
			else
			{
				LblF[1].BackColor = Color.White;
			}

			stato = eventArgs.f3;
			if (stato)
				LblF[2].BackColor = Color.Lime;
			else
			{
				LblF[2].BackColor = Color.White;
			}
			stato = eventArgs.f4;
			if (stato)
				LblF[3].BackColor = Color.Lime;
			else
			{
				LblF[3].BackColor = Color.White;
			}
		}
		private void Command5_Click(object eventSender, System.EventArgs eventArgs)
		{
			// Codice di Reset Ingressi su scheda DIODAx da DSP!
			short tmpLoc = 1;
			// Resets the inputs of the board whose address is in Text2.
			XComm1.ResetInput(checked((short)Math.Round(Conversion.Val(Text2.Text))), ref tmpLoc, ref LocPassW);
		}
		private void Command6_Click(object eventSender, System.EventArgs eventArgs)
		{
			short tmpPos, tmpAdd, tmpLoc;
			// NumInput gives the input position and Text2 the board address for a single-input
			// reset.
			tmpPos = checked((short)Math.Round(Conversion.Val(NumInput.Text)));
			tmpAdd = checked((short)Math.Round(Conversion.Val(Text2.Text)));
			tmpLoc = 1;
			XComm1.ResetOneInput(tmpPos, ref tmpAdd, ref tmpLoc, ref LocPassW);
		}
		private void Command18_Click(object eventSender, System.EventArgs eventArgs)
		{
			short tmpPos, tmpAdd, tmpLoc;
			short master, slave;
			bool sendslave;
			short tmpAddSlave, tmpPosSlave, tmpLocS;
			// The local sendslave hides the checkbox field of the same name, so the checkbox is
			// reached through this.
			if (this.sendslave.CheckState != 0)
			{
				tmpPos = checked((short)Math.Round(Conversion.Val(NumInput.Text)));
				// Unlike Val, Conversions.ToShort throws InvalidCastException on empty or
				// non-numeric master or slave text.
				master = Conversions.ToShort(this.master.Text);
				slave = Conversions.ToShort(this.slave.Text);
				sendslave = true;
				tmpAdd = checked((short)Math.Round(Conversion.Val(Text2.Text)));
				tmpLoc = 1;
				XComm1.ResetOneInputIO(tmpPos, ref master, ref slave, ref sendslave, ref tmpAdd, ref tmpLoc, ref LocPassW);
			}
			else
			{
				// This branch sends the same fields in the same order as the first; only the flag
				// is false.
				tmpPosSlave = checked((short)Math.Round(Conversion.Val(NumInput.Text)));
				tmpLocS = Conversions.ToShort(this.master.Text);
				tmpAddSlave = Conversions.ToShort(this.slave.Text);
				sendslave = false;
				tmpAdd = checked((short)Math.Round(Conversion.Val(Text2.Text)));
				tmpLoc = 1;
				XComm1.ResetOneInputIO(tmpPosSlave, ref tmpLocS, ref tmpAddSlave, ref sendslave, ref tmpAdd, ref tmpLoc, ref LocPassW);
			}
		}
		public void ArchivioLog_Click(object eventSender, System.EventArgs eventArgs)
		{
			string archLOG;
			archLOG = Interaction.InputBox("Inserire un log da archiviare nello storico di ABS", "Send Log", "Vedi in C:\\ActiveSystem\\Story....", -1, -1);
			// The typed log is trimmed before sending; a cancelled box sends an empty string.
			XComm1.Send_Log(Strings.Trim(archLOG));
		}
		private void Form1_Load(object eventSender, System.EventArgs eventArgs)
		{
			// Registers the process name with the control once, when the form loads.
			XComm1.ProcessName("MyApp XComm");
		}
		private void XComm1_XCommFault(object eventSender, AxDrive_Xcomm.__XComm_XCommFaultEvent eventArgs)
		{
			// Led3 is shown on a fault; nothing in these handlers hides it again.
			Led3.Visible = true;
		}
	}
}
