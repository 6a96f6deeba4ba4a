/*
 * Passes operator commands from the form to the XComm control and logs what the control reports
 * back. The click handlers read numbers from text boxes with Val, round them, cast them with
 * overflow checks, and then call the control with srv set to 1. Protected commands also pass the
 * shared LocPassW by reference. Each XComm1 event handler adds one line to List1. Two reads span
 * several events: Command3 zeroes CountCard before ReadCard, and ReadLog zeroes CountLog before
 * ReadLogCassaforte. The matching event handlers count records until the end flag arrives, then
 * report the total and reset the counter.
 */
using System;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.Windows.Forms;

namespace TestXComm31
{
	partial class Form1
	{
		// Cards: Text1 holds the card number and Text2 the address of the reader.
		private void Command1_Click(object eventSender, System.EventArgs eventArgs)
		{
			// Both buttons share EnabledCard and differ only in the activity value they pass.
			EnabledCard(1);
		}
		private void Command2_Click(object eventSender, System.EventArgs eventArgs)
		{
			EnabledCard(0);
		}
		// activity 1 enables the card, 0 disables it; the reader answers with CardStored or CardDeleted.
		private void EnabledCard(short activity)
		{
			// Val reads the leading number, so "12abc" gives 12 and empty text gives 0. Math.Round
			// rounds halves to even, so 2.5 gives 2. The checked cast throws OverflowException
			// above the int range, which ends the click before the control is called.
			int vAddress = checked((int) Math.Round(Conversion.Val(Text2.Text)));
			short srv = 1;
			short delay = 0;
			// Every argument after the card number is passed by ref, so the control can overwrite
			// it. Because LocPassW is a field, a value written back would stay in place for later
			// protected commands.
			XComm1.Enabled_Card(checked((int) Math.Round(Conversion.Val(Text1.Text))), ref activity, ref vAddress, ref srv, ref LocPassW, ref delay);
		}
		private void Command3_Click(object eventSender, System.EventArgs eventArgs)
		{
			// The cards arrive one per ReadCardEvent, the last one with endCard set.
			CountCard = 0;
			short srv = 1;
			// The reader address comes from Text2 with the same Val, round and checked cast steps
			// as EnabledCard. CountCard is zeroed just before this call, so the end total covers
			// only this read.
			XComm1.ReadCard(checked((int) Math.Round(Conversion.Val(Text2.Text))), ref srv, ref LocPassW);
		}
		private void Command8_Click(object eventSender, System.EventArgs eventArgs)
		{
			List1.Items.Add("Versione XComm " + XComm1.ObjVersion());
		}
		private void Command12_Click(object eventSender, System.EventArgs eventArgs)
		{
			List1.Items.Add("Server n. " + Conversions.ToString(XComm1.MaxSrv()));
		}
		private void Command13_Click(object eventSender, System.EventArgs eventArgs)
		{
			List1.Items.Add("PLC n. " + Conversions.ToString(XComm1.MaxPlc()));
		}
		private void Command15_Click(object eventSender, System.EventArgs eventArgs)
		{
			XComm1.UnlockMouse();
			// UnlockMouse runs before the Player form opens, in the same order Command4 and
			// Command7 use for their forms.
			My.MyProject.Forms.Player.Show();
		}
		public void TXData_Click(object eventSender, System.EventArgs eventArgs)
		{
			// The data go to the host in Text3 on the port in Text4.
			string data = Interaction.InputBox("Inserire i dati da trasmettere", "TX Data", "Test XComm++", -1, -1);
			// The port goes through the same Val and checked int cast, so non-numeric text gives
			// port 0.
			int port = checked((int) Math.Round(Conversion.Val(Text4.Text)));
			short srv = 1;
			// The host name is passed by value, while the port, data and srv go by ref.
			XComm1.WriteSocket(Text3.Text, ref port, ref data, ref srv);
		}
		public void Passw_Click(object eventSender, System.EventArgs eventArgs)
		{
			// LocPassW is the password that the protected commands pass to the driver.
			LocPassW = Interaction.InputBox("Inserire la password", "Password", LocPassW, -1, -1);
		}
		public void SetR9_Click(object eventSender, System.EventArgs eventArgs)
		{
			// GetIndex gives the clicked item's position in the SetR9 menu array, and that
			// position becomes the register value. For example, item 2 sends "SET R9=2".
			short i = SetR9.GetIndex((ToolStripMenuItem) eventSender);
			string phone = Interaction.InputBox("Inserire il numero di telefono", "Send SMS", "", -1, -1);
			string msg = "SET R9=" + Conversions.ToString(i);
			short srv = 1;
			// The phone number goes by value. The message, srv and LocPassW go by ref.
			XComm1.Send_SMS(phone, ref msg, ref srv, ref LocPassW);
		}
		public void ReadLog_Click(object eventSender, System.EventArgs eventArgs)
		{
			// The safe log arrives one record per ReadLogCassaforteEvent, the last one with endLog set.
			CountLog = 0;
			// The cast is to short, so an IndCass value above 32767 throws OverflowException
			// before the log request is sent.
			short address = checked((short) Math.Round(Conversion.Val(IndCass.Text)));
			short srv = 1;
			XComm1.ReadLogCassaforte(0, ref address, ref srv, ref LocPassW);
		}
		private void Text3_KeyDown(object eventSender, KeyEventArgs eventArgs)
		{
			// Enter writes the row to the DSP in Text5: _Text_0 is row 1.
			if (eventArgs.KeyCode != Keys.Return) return;
			// The row is the sender's index plus one, so the text box at index 2 writes row 3.
			short row_num = checked((short) (Text_Renamed.GetIndex((TextBox) eventSender) + 1));
			// All display options are sent as 0, and only the text and row change between calls.
			short row_on = 0, row_inv = 0, song = 0, Tempo = 0, mode = 0;
			// The DSP address is read from Text5 into a short with overflow checking. An empty
			// Text5 gives address 0.
			short dsp_addr = checked((short) Math.Round(Conversion.Val(Text5.Text)));
			short l_addr = 1;
			// The sender's own text is the message, so each text box in the array writes its own
			// row.
			XComm1.DSPWriteMsg(((TextBox) eventSender).Text, ref row_num, ref row_on, ref row_inv, ref song, ref Tempo, ref mode, ref dsp_addr, ref l_addr, ref LocPassW);
		}
		private void AbilitaConfigDSP(short value)
		{
			short dsp_addr = checked((short) Math.Round(Conversion.Val(Text5.Text)));
			short l_addr = 1;
			// The value is sent as its decimal string, so 1 becomes "1".
			XComm1.WriteEnabledCnfDSP(Conversions.ToString(value), ref dsp_addr, ref l_addr, ref LocPassW);
		}

		private void XComm1_XCommRX(object eventSender, AxDrive_Xcomm.__XComm_XCommRXEvent eventArgs)
		{
			// The message text is logged together with the two numeric codes the control supplies.
			List1.Items.Add("XCommRX " + eventArgs.msg + "  Code " + Conversions.ToString(eventArgs.code) + "  XSCode " + Conversions.ToString(eventArgs.xSCode));
		}
		private void XComm1_SubWatchdogHotel(object eventSender, AxDrive_Xcomm.__XComm_SubWatchdogHotelEvent eventArgs)
		{
			List1.Items.Add("Sub Watchdog Hotel locale n. " + Conversions.ToString((int) eventArgs.v_Address) + "  Dati " + eventArgs.data);
		}
		private void XComm1_Watchdog(object eventSender, AxDrive_Xcomm.__XComm_WatchdogEvent eventArgs)
		{
			List1.Items.Add("Watchdog locale n. " + Conversions.ToString((int) eventArgs.v_Address) + "  Stato " + Conversions.ToString(eventArgs.status) + "  Dati " + eventArgs.data);
		}
		private void XComm1_Autocut(object eventSender, AxDrive_Xcomm.__XComm_AutocutEvent eventArgs)
		{
			List1.Items.Add("Autocut locale n. " + Conversions.ToString((int) eventArgs.v_Address) + "  Stato " + Conversions.ToString(eventArgs.status) + "  Dati " + eventArgs.data);
		}
		private void XComm1_ReadBarCode(object eventSender, AxDrive_Xcomm.__XComm_ReadBarCodeEvent eventArgs)
		{
			List1.Items.Add("Codice a barre " + eventArgs.nCard + "  Locale n. " + Conversions.ToString((int) eventArgs.v_Address));
		}
		private void XComm1_ReadCardEvent(object eventSender, AxDrive_Xcomm.__XComm_ReadCardEvent eventArgs)
		{
			// Only a record without endCard is counted. The end event adds the summary line and is
			// not counted itself.
			if (!eventArgs.endCard)
			{
				// CountCard is also incremented by XComm1_HPReadLogCard. If both kinds of event
				// interleave, the total mixes their records.
				CountCard = checked(CountCard + 1);
				List1.Items.Add("Carta n. " + Strings.Trim(Conversions.ToString(eventArgs.nCard)) + "  Locale n. " + Conversions.ToString((int) eventArgs.v_Address));
			}
			else
			{
				// For example, three card events followed by the end event report a total of 3.
				// The counter then returns to 0, ready for the next read.
				List1.Items.Add("Fine lettura carte, Totale carte lette n. " + Strings.Trim(Conversions.ToString(CountCard)));
				CountCard = 0;
			}
		}
		private void XComm1_CardReadError(object eventSender, AxDrive_Xcomm.__XComm_CardReadErrorEvent eventArgs)
		{
			List1.Items.Add("Errore lettura carta - Lettore " + Conversions.ToString((int) eventArgs.reader) + "  Locale n. " + Conversions.ToString((int) eventArgs.v_Address));
		}
		private void XComm1_CardPasswordError(object eventSender, AxDrive_Xcomm.__XComm_CardPasswordErrorEvent eventArgs)
		{
			List1.Items.Add("Errore Password carta - Lettore " + Conversions.ToString((int) eventArgs.reader) + "  Locale n. " + Conversions.ToString((int) eventArgs.v_Address));
		}
		private void XComm1_CardCodeIError(object eventSender, AxDrive_Xcomm.__XComm_CardCodeIErrorEvent eventArgs)
		{
			List1.Items.Add("Errore Codice Impianto " + Conversions.ToString(eventArgs.codeI) + " - Lettore " + Conversions.ToString((int) eventArgs.reader) + "  Locale n. " + Conversions.ToString((int) eventArgs.v_Address));
		}
		private void XComm1_CardInserted(object eventSender, AxDrive_Xcomm.__XComm_CardInsertedEvent eventArgs)
		{
			// The card number, access level, date and hour all come straight from the event, in
			// that order.
			List1.Items.Add("Carta inserita n. " + Strings.Trim(Conversions.ToString(eventArgs.numCard)) + "  Livello " + Conversions.ToString((int) eventArgs.level) + "  " + eventArgs.xDate + "  " + eventArgs.xHour);
		}
		private void XComm1_CardDelayed(object eventSender, AxDrive_Xcomm.__XComm_CardDelayedEvent eventArgs)
		{
			List1.Items.Add("Carta ritardata n. " + Strings.Trim(Conversions.ToString(eventArgs.nCard)) + "  Locale n. " + Conversions.ToString((int) eventArgs.v_Address));
		}
		private void XComm1_RemoteCardDelayed(object eventSender, AxDrive_Xcomm.__XComm_RemoteCardDelayedEvent eventArgs)
		{
			List1.Items.Add("Carta remota ritardata n. " + Strings.Trim(Conversions.ToString(eventArgs.nCard)) + "  Locale n. " + Conversions.ToString((int) eventArgs.v_Address) + "  IP " + Conversions.ToString(eventArgs.remoteIP));
		}
		private void XComm1_CardStored(object eventSender, AxDrive_Xcomm.__XComm_CardStoredEvent eventArgs)
		{
			// tCard is the card type reported with the stored card. The same layout is used for
			// CardDeleted below.
			List1.Items.Add("Carta memorizzata n. " + Strings.Trim(Conversions.ToString(eventArgs.nCard)) + "  Tipo " + Conversions.ToString(eventArgs.tCard) + "  Locale n. " + Conversions.ToString((int) eventArgs.v_Address));
		}
		private void XComm1_CardDeleted(object eventSender, AxDrive_Xcomm.__XComm_CardDeletedEvent eventArgs)
		{
			List1.Items.Add("Carta cancellata n. " + Strings.Trim(Conversions.ToString(eventArgs.nCard)) + "  Tipo " + Conversions.ToString(eventArgs.tCard) + "  Locale n. " + Conversions.ToString((int) eventArgs.v_Address));
		}
		private void XComm1_MemoryStored(object eventSender, AxDrive_Xcomm.__XComm_MemoryStoredEvent eventArgs)
		{
			List1.Items.Add("Memoria scritta carta n. " + Strings.Trim(Conversions.ToString(eventArgs.nCard)) + "  Locale n. " + Conversions.ToString((int) eventArgs.v_Address));
		}
		private void XComm1_MemoryDeleted(object eventSender, AxDrive_Xcomm.__XComm_MemoryDeletedEvent eventArgs)
		{
			List1.Items.Add("Memoria cancellata carta n. " + Strings.Trim(Conversions.ToString(eventArgs.nCard)) + "  Locale n. " + Conversions.ToString((int) eventArgs.v_Address));
		}
		private void XComm1_ReadPassword(object eventSender, AxDrive_Xcomm.__XComm_ReadPasswordEvent eventArgs)
		{
			List1.Items.Add("Password letta " + eventArgs.pass);
		}
		private void XComm1_ReadSMS(object eventSender, AxDrive_Xcomm.__XComm_ReadSMSEvent eventArgs)
		{
			List1.Items.Add("SMS Ricevuto da " + eventArgs.phoneNumber + "  " + eventArgs.msg);
		}
		private void XComm1_SMSCommandLevel2(object eventSender, AxDrive_Xcomm.__XComm_SMSCommandLevel2Event eventArgs)
		{
			List1.Items.Add("Comando SMS livello 2 da " + eventArgs.phoneNumber + "  " + eventArgs.msg);
		}
		private void XComm1_SMSCommandLevel3(object eventSender, AxDrive_Xcomm.__XComm_SMSCommandLevel3Event eventArgs)
		{
			List1.Items.Add("Comando SMS livello 3 da " + eventArgs.phoneNumber + "  " + eventArgs.msg);
		}
		private void XComm1_ReadSocket(object eventSender, AxDrive_Xcomm.__XComm_ReadSocketEvent eventArgs)
		{
			// The sender's IP and port are logged before the received text.
			List1.Items.Add("Socket da " + eventArgs.iP + " porta " + Conversions.ToString(eventArgs.port) + "  " + eventArgs.msg);
		}
		private void XComm1_ReadAIRQuality(object eventSender, AxDrive_Xcomm.__XComm_ReadAIRQualityEvent eventArgs)
		{
			List1.Items.Add("Qualita' Aria locale n. " + Conversions.ToString((int) eventArgs.v_Address) + "  Valore " + Conversions.ToString(eventArgs.value) + "  Allarme " + Conversions.ToString(eventArgs.alarm) + "  Guasto Sensore " + Conversions.ToString(eventArgs.faultSensor));
		}
		private void XComm1_FireEvent(object eventSender, AxDrive_Xcomm.__XComm_FireEventEvent eventArgs)
		{
			List1.Items.Add("Allarme Incendio codice " + Conversions.ToString(eventArgs.code) + "  " + eventArgs.msg);
		}
		private void XComm1_AdditionalData(object eventSender, AxDrive_Xcomm.__XComm_AdditionalDataEvent eventArgs)
		{
			// The five data fields are joined with single spaces after the code, so empty fields
			// leave runs of spaces.
			List1.Items.Add("Dati aggiuntivi codice " + Conversions.ToString(eventArgs.code) + "  " + eventArgs.data1 + " " + eventArgs.data2 + " " + eventArgs.data3 + " " + eventArgs.data4 + " " + eventArgs.data5);
		}
		private void XComm1_ReadCardRecorder(object eventSender, AxDrive_Xcomm.__XComm_ReadCardRecorderEvent eventArgs)
		{
			List1.Items.Add("Lettore da tavolo - Carta n. " + Strings.Trim(Conversions.ToString(eventArgs.cardNum)) + "  Livello " + Conversions.ToString((int) eventArgs.level) + "  Scadenza Card " + eventArgs.dateScad + " - Ore " + eventArgs.hourScad);
		}
		private void XComm1_ReadLogCassaforteEvent(object eventSender, AxDrive_Xcomm.__XComm_ReadLogCassaforteEvent eventArgs)
		{
			// This follows the same count-then-report pattern as the card read, but uses CountLog,
			// which no other shown handler touches.
			if (!eventArgs.endLog)
			{
				CountLog = checked(CountLog + 1);
				// The log line shows the safe address, log code, log text, hour and date, in that
				// order.
				List1.Items.Add("Cassaforte " + Conversions.ToString((int) eventArgs.v_Address) + "  Log " + eventArgs.logCode + " " + eventArgs.log + "  " + eventArgs.xHour + "  " + eventArgs.xDate);
			}
			else
			{
				List1.Items.Add("Fine Log Cassaforte, Totale log letti n. " + Strings.Trim(Conversions.ToString(CountLog)));
				// The reset after the summary means a second log read starts from zero even if
				// ReadLog is not clicked again.
				CountLog = 0;
			}
		}
		private void XComm1_ReadDimmerEvent(object eventSender, AxDrive_Xcomm.__XComm_ReadDimmerEvent eventArgs)
		{
			// Register and value are cast to int before being turned into text. The dimmer menu's
			// read command clears List1 first, so these lines appear on an empty list.
			List1.Items.Add("Dimmer locale n. " + Conversions.ToString((int) eventArgs.v_Address) + "  Registro " + Conversions.ToString((int) eventArgs.register) + "  Valore " + Conversions.ToString((int) eventArgs.value));
		}
	}
}
