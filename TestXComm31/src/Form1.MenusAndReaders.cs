using System;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.Diagnostics;
using System.Windows.Forms;
using Microsoft.VisualBasic.Compatibility.VB6;

namespace TestXComm31
{
	partial class Form1
	{
		/// <summary>
		/// Opens Form4 through the My.MyProject forms collection, so the form shown is that
		/// collection's shared instance rather than a new one per click.
		/// </summary>
		private void Command14_Click(object eventSender, System.EventArgs eventArgs)
		{
			My.MyProject.Forms.Form4.Show();
		}
		/// <summary>
		/// Calls XComm1.XML with a fixed file path and empty section and value, passing the key and
		/// the XML text by ref; both are written back to their text boxes afterwards because the
		/// call may change them, and its return string is logged.
		/// </summary>
		private void Command16_Click(object eventSender, System.EventArgs eventArgs)
		{
			string file = "C:\\file.xml";
			string section = "";
			string value = "";
			string key = Txt_Key.Text;
			string xml = Txt_XML.Text;
			string result = XComm1.XML("xml", ref file, ref section, ref value, ref key, ref xml);
			Txt_XML.Text = xml;
			Txt_Key.Text = key;
			List1.Items.Add(result);
		}
		
		/// <summary>
		/// The key is copied before the call so the logged line shows the key as typed, even if the
		/// XML call rewrites key through its ref parameter.
		/// </summary>
		private void Command17_Click(object eventSender, System.EventArgs eventArgs)
		{
			string keyText = Txt_Key.Text;
			string file = "C:\\file.xml";
			string section = "";
			string value = "";
			string key = Txt_Key.Text;
			string result = XComm1.XML("xml", ref file, ref section, ref value, ref key);
			Txt_Key.Text = key;
			List1.Items.Add(keyText + " = " + result);
		}
		/// <summary>
		/// Handles the dimmerx menu array, where GetIndex gives the item's position and the switch
		/// picks the action. The scale comes from Text2 through Val, then Math.Round with banker's
		/// rounding, so "12.6" gives 13 and "12.5" gives 12; the checked cast throws
		/// OverflowException beyond the short range.
		/// </summary>
		public void dimmerx_Click(object eventSender, System.EventArgs eventArgs)
		{
			short i = dimmerx.GetIndex((ToolStripMenuItem) eventSender);
			string codice = null;
			short scala = checked((short) Math.Round(Conversion.Val(Text2.Text)));
			short numero = 1;
			// Items 0 to 2 send scene codes "1" to "3", item 3 sends "0", and each passes the same
			// scale with numero fixed at 1.
			switch (i) {
				case 0:
					XComm1.CommandScene(Conversions.ToString(1), ref scala, ref numero);
					break;
				case 1:
					XComm1.CommandScene(Conversions.ToString(2), ref scala, ref numero);
					break;
				case 2:
					XComm1.CommandScene(Conversions.ToString(3), ref scala, ref numero);
					break;
				case 3:
					XComm1.CommandScene(Conversions.ToString(0), ref scala, ref numero);
					break;
				case 4:
					// The list is cleared first so only the output that follows the ReadDimmer
					// call is left in it.
					List1.Items.Clear();
					XComm1.ReadDimmer(scala, ref numero);
					break;
				case 5:
					codice = codice + "Inserire un nuovo valore";
					// The input box is prefilled with 52, and a cancelled box returns "". Val("")
					// is 0, so an empty or non-numeric entry fails the range check and shows the
					// warning.
					codice = Interaction.InputBox(codice, "Set Dimmer", Conversions.ToString(52), -1, -1);
					short parita = 1;
					// The test runs on the unrounded value: "75" passes, while "150" and "0.6" are
					// rejected. Any accepted entry therefore rounds to 1 to 100, which fits in a
					// short.
					if (Conversion.Val(codice) < 1 | Conversion.Val(codice) > 100)
					{
						Interaction.MsgBox("ATTENZIONE: Inserire un numero tra 0% e 100%", MsgBoxStyle.Exclamation, null);
					}
					else if (!(Operators.CompareString(codice, "", false) == 0))
					{
						short valore = checked((short) Math.Round(Conversion.Val(codice)));
						// The new value goes out with the fixed first argument 4, the scale from
						// Text2 and parita set to 1.
						XComm1.WriteDimmer(4, ref valore, ref scala, ref parita);
					}
					break;
			}
		}
		/// <summary>
		/// Each menu item sends a mail with its own target string and subject, the same body and
		/// show set to 1; an index other than 0 or 1 sends nothing.
		/// </summary>
		public void Mail_Click(object eventSender, System.EventArgs eventArgs)
		{
			short i = Mail.GetIndex((ToolStripMenuItem) eventSender);
			short show = 0;
			string subject = null;
			string msg = null;
			switch (i) {
				case 0:
					subject = "Test XComm++";
					show = 1;
					msg = "pippo";
					XComm1.Send_E_Mail("info@mailserver.example", ref subject, ref show, ref msg);
					break;
				case 1:
					subject = "Nuovo Subject";
					show = 1;
					msg = "pippo";
					XComm1.Send_E_Mail("subject@@", ref subject, ref show, ref msg);
					break;
			}
		}
		/// <summary>
		/// Each item fixes bit and the two short arguments before calling SetOutPrx. bit is an int
		/// because item 1 uses 65535, which is beyond the short range.
		/// </summary>
		public void setRele_Click(object eventSender, System.EventArgs eventArgs)
		{
			short i = setRele.GetIndex((ToolStripMenuItem) eventSender);
			int bit = 0;
			short value = 0;
			short mode = 0;
			string ip = null;
			switch (i) {
				case 0:
					bit = 500;
					value = 4;
					mode = 1;
					ip = "pippo";
					XComm1.SetOutPrx(bit, ref value, ref mode, ref ip);
					break;
				case 1:
					bit = 65535;
					mode = 4;
					value = 1;
					ip = "pippo";
					XComm1.SetOutPrx(bit, ref mode, ref value, ref ip);
					break;
				case 2:
					bit = 0;
					mode = 4;
					value = 1;
					ip = "pippo";
					XComm1.SetOutPrx(bit, ref mode, ref value, ref ip);
					break;
			}
		}
		public void StartSrv_Click(object eventSender, System.EventArgs eventArgs)
		{
			XComm1.StartServer();
		}
		public void StartWS_Click(object eventSender, System.EventArgs eventArgs)
		{
			XComm1.StartWorkstation();
		}
		/// <summary>
		/// Polls the input state for the address in IndCass on each timer tick.
		/// </summary>
		private void Timer2_Tick(object eventSender, System.EventArgs eventArgs)
		{
			// A non-numeric address becomes 0. A value outside the short range is skipped on
			// that tick.
			if (!Module1.TryValShort(IndCass.Text, out short address)) return;
			short numero = 67;
			short index = 1;
			// IH is queried with numero 67 and index 1, and Shape3 is shown only while IH returns
			// false.
			Shape3.Visible = !XComm1.IH(numero, ref address, ref index);
		}
		
		/// <summary>
		/// Raised once per stored log record and once more at the end. CountCard is a form field
		/// kept between events, so it counts records until the end event logs the total and resets
		/// it to 0 for the next read.
		/// </summary>
		private void XComm1_HPReadLogCard(System.Object eventSender, AxDrive_Xcomm.__XComm_HPReadLogCardEvent eventArgs)
		{
			string sStat = null;
			string sTasca = null;
			if (!eventArgs.endCard)
			{
				CountCard = checked(CountCard + 1);
				// Status bit 128 picks the record type: clear gives a reader line with its data,
				// set gives a pocket line. There bit 2 chooses Present or Extract and bit 4 the
				// switch value, so status 134 (128+4+2) logs Extract with switch 1.
				if ((eventArgs.status & 128) == 0)
				{
					List1.Items.Add("HomePLC " + Strings.Trim(Conversions.ToString(eventArgs.v_Address)) + " Master n." + Strings.Trim(Conversions.ToString((int) eventArgs.master)) + " Node n." + Strings.Trim(Conversions.ToString((int) eventArgs.slave)) + " Reader  Card n. " + Strings.Trim(Conversions.ToString(eventArgs.card)) + "  " + eventArgs.xHour + "  " + eventArgs.xDate + "  Data  -> " + Strings.Trim(Conversions.ToString(eventArgs.data)));
				}
				else
				{
					if ((eventArgs.status & 2) == 0)
					{
						sStat = " Present";
					}
					else
					{
						sStat = " Extract";
					}
					if ((eventArgs.status & 4) == 0)
					{
						sTasca = "0";
					}
					else
					{
						sTasca = "1";
					}
					
					
					List1.Items.Add("HomePLC " + Strings.Trim(Conversions.ToString(eventArgs.v_Address)) + " Master n." + Strings.Trim(Conversions.ToString((int) eventArgs.master)) + " Node n." + Strings.Trim(Conversions.ToString((int) eventArgs.slave)) + " Tasca - Card n. " + Strings.Trim(Conversions.ToString(eventArgs.card)) + " " + sStat + " " + eventArgs.xHour + "  " + eventArgs.xDate + "  Switch -> " + sTasca);
				}
			}
			else
			{
				List1.Items.Add("Fine Log Storico, Totale log letti n. " + Strings.Trim(Conversions.ToString(CountCard)));
				CountCard = 0;
			}
		}
		
		private void XComm1_InCardA(System.Object eventSender, AxDrive_Xcomm.__XComm_InCardAEvent eventArgs)
		{
			string master = null;
			string slave = null;
			
			// A positive optValue1 is split by its decimal digits: the first digit is the master
			// and the next two the node, so 312 gives master "3" and node "12". A one-digit value
			// such as 5 gives an empty node, because Mid past the end returns "".
			if (eventArgs.optValue1 > 0)
			{
				master = Strings.Mid(Strings.Trim(Conversions.ToString(eventArgs.optValue1)), 1, 1);
				slave = Strings.Mid(Strings.Trim(Conversions.ToString(eventArgs.optValue1)), 2, 2);
				List1.Items.Add("Tasca - Inserimento Carta n. " + Strings.Trim(Conversions.ToString(eventArgs.numCard)) + "  Locale n. " + Strings.Trim(Conversions.ToString(eventArgs.v_Address)) + "  Scadenza Card " + eventArgs.dataScad + " - Ore " + eventArgs.hourScad + "  Master " + master + " Nodo " + slave);
			}
			else
			{
				List1.Items.Add("Tasca - Inserimento Carta n. " + Strings.Trim(Conversions.ToString(eventArgs.numCard)) + "  Locale n. " + Strings.Trim(Conversions.ToString(eventArgs.v_Address)) + "  Scadenza Card " + eventArgs.dataScad + " - Ore " + eventArgs.hourScad);
			}
			
		}
		
		private void XComm1_Intrusion(System.Object eventSender, AxDrive_Xcomm.__XComm_IntrusionEvent eventArgs)
		{
			// A true status logs that the intrusion was triggered for the address, and false logs
			// that its alarm was silenced.
			if (eventArgs.status) List1.Items.Add("Scatto Intrusione locale " + Conversions.ToString((int) eventArgs.v_Address));
			else List1.Items.Add("Intrusione locale " + Conversions.ToString((int) eventArgs.v_Address) + " Allarme Tacitato");
		}
		
		private void XComm1_IRcode(System.Object eventSender, AxDrive_Xcomm.__XComm_IRcodeEvent eventArgs)
		{
			// The hex part joins the four codes without zero padding, so its length varies: codes
			// 1 and 42 give "12A". The decimal part lists each code on its own.
			List1.Items.Add("Infrared Type " + Strings.Trim(Conversions.ToString(eventArgs.iR_Type)) + " Addr. " + Conversion.Str(eventArgs.ind) + " Code &H" + Conversion.Hex(eventArgs.codeA) + Conversion.Hex(eventArgs.codeB) + Conversion.Hex(eventArgs.codeC) + Conversion.Hex(eventArgs.codeD) + " Code Dec. " + Strings.Trim(Conversions.ToString(eventArgs.codeA)) + "  " + Strings.Trim(Conversions.ToString(eventArgs.codeB)) + "  " + Strings.Trim(Conversions.ToString(eventArgs.codeC)) + "  " + Strings.Trim(Conversions.ToString(eventArgs.codeD)));
		}
		
		private void XComm1_MailMessage(System.Object eventSender, AxDrive_Xcomm.__XComm_MailMessageEvent eventArgs)
		{
			// Every incoming mail event is logged and answered with a fixed reply, so each
			// received message sends exactly one mail.
			List1.Items.Add("Messaggio Ricevuto per E-Mail\r\n" + eventArgs.msg);
			string subject = "Auto-Respose XC Mail";
			short show = 1;
			string msg = "pippo";
			XComm1.Send_E_Mail("info@mailserver.example", ref subject, ref show, ref msg);
		}
		
		private void XComm1_OutCardA(System.Object eventSender, AxDrive_Xcomm.__XComm_OutCardAEvent eventArgs)
		{
			string master = null;
			string slave = null;
			
			if (eventArgs.optValue1 > 0)
			{
				// Same digit split as in InCardA. This branch's line leaves out the address, and
				// the other branch includes it.
				master = Strings.Mid(Strings.Trim(Conversions.ToString(eventArgs.optValue1)), 1, 1);
				slave = Strings.Mid(Strings.Trim(Conversions.ToString(eventArgs.optValue1)), 2, 2);
				List1.Items.Add("Tasca - Estrazione Carta n. " + Strings.Trim(Conversions.ToString(eventArgs.numCard)) + "  Scadenza Card " + eventArgs.dataScad + " - Ore " + eventArgs.hourScad + " Master " + master + " Node " + slave);
			}
			else
			{
				List1.Items.Add("Tasca - Estrazione Carta n. " + Strings.Trim(Conversions.ToString(eventArgs.numCard)) + "  Locale n. " + Strings.Trim(Conversions.ToString(eventArgs.v_Address)) + "  Scadenza Card " + eventArgs.dataScad + " - Ore " + eventArgs.hourScad);
			}
		}
		private void XComm1_PlayerMsg(object eventSender, AxDrive_Xcomm.__XComm_PlayerMsgEvent eventArgs)
		{

			short i = 0;
			// Messages are applied only while the Player form's Option1 button at index id_Player
			// is checked. codeMsg then selects how msg is cut into fixed-width fields with the
			// 1-based Mid.
			if (!My.MyProject.Forms.Player.Option1[eventArgs.id_Player].Checked)
			{
			}
			else
			{
				i = eventArgs.codeMsg;
				switch (i)
				{
					case 0:
						My.MyProject.Forms.Player.LabPlayer.Text = "Player n." + Strings.Trim(Conversions.ToString((int) eventArgs.id_Player)) + " - " + eventArgs.msg;
						break;
					case 1:
						// Layout for code 1: three 12-character fields at 1, 13 and 25, one flag
						// character at 37 cast to a CheckState, and everything from 38 as status
						// text.
						My.MyProject.Forms.Player.LabProgress.Text = Strings.Trim(Strings.Mid(eventArgs.msg, 1, 12)) + " %";
						My.MyProject.Forms.Player.LabCurrentFrame.Text = Strings.Trim(Strings.Mid(eventArgs.msg, 13, 12));
						My.MyProject.Forms.Player.LabCurrentTime.Text = Strings.Trim(Strings.Mid(eventArgs.msg, 25, 12));
						My.MyProject.Forms.Player.Check1.CheckState = (CheckState) Math.Round(Conversion.Val(Strings.Mid(eventArgs.msg, 37)));
						My.MyProject.Forms.Player.LabStatus.Text = Strings.Mid(eventArgs.msg, 38);
						break;
					case 2:
						My.MyProject.Forms.Player.LabMove.Text = Strings.Trim(Strings.Mid(eventArgs.msg, 1, 12));
						My.MyProject.Forms.Player.LabFrameSec.Text = Strings.Trim(Strings.Mid(eventArgs.msg, 13, 12));
						My.MyProject.Forms.Player.LabTotalTime.Text = Strings.Trim(Strings.Mid(eventArgs.msg, 25, 12));
						break;
					case 3:
						My.MyProject.Forms.Player.LabRate.Text = Strings.Trim(Strings.Mid(eventArgs.msg, 1, 12));
						break;
					case 4:
						// Code 4 carries three 5-character fields at 1, 6 and 11: total, right and
						// left volume.
						My.MyProject.Forms.Player.VolTxt.Text = Strings.Trim(Strings.Mid(eventArgs.msg, 1, 5));
						My.MyProject.Forms.Player.VolRight.Text = Strings.Trim(Strings.Mid(eventArgs.msg, 6, 5));
						My.MyProject.Forms.Player.VolLeft.Text = Strings.Trim(Strings.Mid(eventArgs.msg, 11, 5));
						break;
					case 5:
						// The trimmed text is compared case-sensitively, so only "Clear" empties
						// the list; any other text adds its first 20 characters.
						if (Operators.CompareString(Strings.Trim(eventArgs.msg), "Clear", false) == 0)
							My.MyProject.Forms.Player.List1.Items.Clear();
						else
							My.MyProject.Forms.Player.List1.Items.Add(Strings.Trim(Strings.Mid(eventArgs.msg, 1, 20)));
						break;
					case 100:
						// Code 100 starts with five single-digit LED flags, where any non-zero
						// digit shows the LED; the digits map to LEDs in the order 1, 4, 2, 3, 0.
						My.MyProject.Forms.Player.Led[1].Visible = !(Conversion.Val(Strings.Mid(eventArgs.msg, 1, 1)) == 0);
						My.MyProject.Forms.Player.Led[4].Visible = !(Conversion.Val(Strings.Mid(eventArgs.msg, 2, 1)) == 0);
						My.MyProject.Forms.Player.Led[2].Visible = !(Conversion.Val(Strings.Mid(eventArgs.msg, 3, 1)) == 0);
						My.MyProject.Forms.Player.Led[3].Visible = !(Conversion.Val(Strings.Mid(eventArgs.msg, 4, 1)) == 0);
						My.MyProject.Forms.Player.Led[0].Visible = !(Conversion.Val(Strings.Mid(eventArgs.msg, 5, 1)) == 0);
						// Characters 6 to 9 are hex and the result is incremented, so "00FF" gives
						// a maximum of 256. It is set before Value so the new position stays
						// within range.
						My.MyProject.Forms.Player.Slider.Max = (int) Math.Round(Conversion.Val("&H" + Strings.Mid(eventArgs.msg, 6, 4)) + 1);
						// While Module1.Pausa is set, position, volume, balance and title are left
						// alone, but the time text and counters below still update.
						if (!Module1.Pausa)
						{
							My.MyProject.Forms.Player.Slider.Value = (int) Math.Round(Conversion.Val("&H" + Strings.Mid(eventArgs.msg, 10, 4)));
							My.MyProject.Forms.Player.SliderVol.Value = (int) Math.Round(Conversion.Val("&H" + Strings.Mid(eventArgs.msg, 14, 2)));
							My.MyProject.Forms.Player.SliderBal.Value = (int) Math.Round(Conversion.Val("&H" + Strings.Mid(eventArgs.msg, 16, 2)));
							Module1.TrackTitle = Strings.Mid(eventArgs.msg, 34);
							My.MyProject.Forms.Player.LabelInfo.Text = Module1.TrackTitle;
						}
						// The end time is shown as Slider.Max minus 1, which is the raw hex value
						// from characters 6 to 9 again.
						My.MyProject.Forms.Player.TrackTime.Text = Module1.FormatTime((short) Math.Round(Conversion.Val("&H" + Strings.Mid(eventArgs.msg, 18, 4)))) + " - " + Module1.FormatTime((short) (My.MyProject.Forms.Player.Slider.Max - 1));
						My.MyProject.Forms.Player.Label3[1].Text = Conversions.ToString(Conversion.Val("&H" + Strings.Mid(eventArgs.msg, 22, 4)));
						My.MyProject.Forms.Player.Label3[4].Text = Conversions.ToString(Conversion.Val("&H" + Strings.Mid(eventArgs.msg, 26, 4)));
						break;
					case 101:
						// Code 101 carries eleven 2-digit hex fields at positions 1, 3 … 21 for
						// sliders 0 to 10, so "FF" sets a slider to 255.
						My.MyProject.Forms.Player.Slider1[0].Value = (int) Math.Round(Conversion.Val("&H" + Strings.Mid(eventArgs.msg, 1, 2)));
						My.MyProject.Forms.Player.Slider1[1].Value = (int) Math.Round(Conversion.Val("&H" + Strings.Mid(eventArgs.msg, 3, 2)));
						My.MyProject.Forms.Player.Slider1[2].Value = (int) Math.Round(Conversion.Val("&H" + Strings.Mid(eventArgs.msg, 5, 2)));
						My.MyProject.Forms.Player.Slider1[3].Value = (int) Math.Round(Conversion.Val("&H" + Strings.Mid(eventArgs.msg, 7, 2)));
						My.MyProject.Forms.Player.Slider1[4].Value = (int) Math.Round(Conversion.Val("&H" + Strings.Mid(eventArgs.msg, 9, 2)));
						My.MyProject.Forms.Player.Slider1[5].Value = (int) Math.Round(Conversion.Val("&H" + Strings.Mid(eventArgs.msg, 11, 2)));
						My.MyProject.Forms.Player.Slider1[6].Value = (int) Math.Round(Conversion.Val("&H" + Strings.Mid(eventArgs.msg, 13, 2)));
						My.MyProject.Forms.Player.Slider1[7].Value = (int) Math.Round(Conversion.Val("&H" + Strings.Mid(eventArgs.msg, 15, 2)));
						My.MyProject.Forms.Player.Slider1[8].Value = (int) Math.Round(Conversion.Val("&H" + Strings.Mid(eventArgs.msg, 17, 2)));
						My.MyProject.Forms.Player.Slider1[9].Value = (int) Math.Round(Conversion.Val("&H" + Strings.Mid(eventArgs.msg, 19, 2)));
						My.MyProject.Forms.Player.Slider1[10].Value = (int) Math.Round(Conversion.Val("&H" + Strings.Mid(eventArgs.msg, 21, 2)));
						break;
				}
			}
		}
	private void XComm1_ReadCardTV(System.Object eventSender, AxDrive_Xcomm.__XComm_ReadCardTVEvent eventArgs)
		{
			// Logs the tag code of the card that was read.
			List1.Items.Add("Card NetTV n." + Strings.Trim(Conversions.ToString(eventArgs.codeTag)));
		}
		
		private void XComm1_RemovedCardTV(System.Object eventSender, AxDrive_Xcomm.__XComm_RemovedCardTVEvent eventArgs)
		{
			List1.Items.Add("Card NetTV Rimossa");
		}
		
		private void XComm1_SOSalarm(System.Object eventSender, AxDrive_Xcomm.__XComm_SOSalarmEvent eventArgs)
		{
			// A true status logs the SOS alarm as active for the address, and false logs its
			// acknowledgement.
			if (eventArgs.status) List1.Items.Add("Alarm SOS Active " + Strings.Trim(Conversions.ToString((int) eventArgs.v_Address)));
			else List1.Items.Add("ACK  - Alarm SOS " + Strings.Trim(Conversions.ToString((int) eventArgs.v_Address)));
		}
	}
}
