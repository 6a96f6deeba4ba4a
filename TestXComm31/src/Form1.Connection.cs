/*
 * Polls the XComm1 control on each timer tick and mirrors its state on the form. Status LEDs show
 * the server and workstation connections. While the server link is up, the TaskT labels show task
 * times and buffer counts. When Check1 is checked, a display read is requested at the address
 * typed in Text5. The buttons toggle the server flag, or release the mouse and open Form2 or
 * Form3.
 */
using System;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using AxDrive_Xcomm;
using System.Windows.Forms;
namespace TestXComm31
{
	internal partial class Form1 : System.Windows.Forms.Form
	{
		private void Timer1_Tick(System.Object eventSender, System.EventArgs eventArgs)
		{
			short DispTask = 0;
			string MODID = null;
			short Prev = 0;
			// The single | evaluates both ConnectSRV and ConnectWS on every tick, even when the
			// first is already true; Led3 is shown only when neither reports a connection.
			if (XComm1.ConnectSRV() | XComm1.ConnectWS()) {
				DispTask = 1;
				MODID = Conversions.ToString(1);
				XComm1.Ext_Process_Flag(1, ref DispTask, ref MODID);
				Led1.Visible = XComm1.ConnectSRV();
				Led2.Visible = XComm1.ConnectWS();
				Led3.Visible = false;
			} else {
				Led1.Visible = false;
				Led2.Visible = false;
				Led3.Visible = true;
			}
			if (Led1.Visible) {
				TaskT[0].Visible = true;
				TaskT[1].Visible = true;
				TaskT[2].Visible = true;
				// DispTask and Prev are passed by ref, so each is set back to 1 before every call
				// instead of reusing whatever the previous call left in them.
				DispTask = 1;
				TaskT[0].Text = "Full Refresh " + Conversions.ToString(XComm1.TaskTime(0, ref DispTask));
				DispTask = 1;
				TaskT[1].Text = "LAN Refresh " + Conversions.ToString(XComm1.TaskTime(1, ref DispTask));
				DispTask = 1;
				TaskT[2].Text = "HPL Refresh " + Strings.Trim(Conversions.ToString(XComm1.TaskTime(2, ref DispTask)));
				DispTask = 1;
				Prev = 1;
				TaskT[3].Text = Conversions.ToString(XComm1.BufferCount(1, ref DispTask, ref Prev));
				DispTask = 1;
				Prev = 1;
				TaskT[4].Text = Conversions.ToString(XComm1.BufferCount(2, ref DispTask, ref Prev));
				DispTask = 1;
				Prev = 1;
				TaskT[5].Text = Conversions.ToString(XComm1.BufferCount(3, ref DispTask, ref Prev));
				DispTask = 1;
				Prev = 1;
				TaskT[6].Text = Conversions.ToString(XComm1.BufferCount(4, ref DispTask, ref Prev));
				DispTask = 1;
				Prev = 1;
				TaskT[7].Text = Conversions.ToString(XComm1.BufferCount(5, ref DispTask, ref Prev));
			} else {
				// Only the three task-time labels are hidden here; TaskT[3] to TaskT[7] keep their
				// last buffer counts.
				TaskT[0].Visible = false;
				TaskT[1].Visible = false;
				TaskT[2].Visible = false;
			}
			if (Check1.CheckState == System.Windows.Forms.CheckState.Checked) {
				DispTask = 1;
				// Val reads the leading number of the text and gives 0 when there is none; a value
				// outside the short range is not read.
				if (Module1.TryValShort(Text5.Text, out short DispAddr)) {
					XComm1.ReadDisplay(DispAddr, ref DispTask);
				}
			}
		}
		public void ChangeConnection_Click(System.Object eventSender, System.EventArgs eventArgs)
		{
			// Each click flips DisabledServer, so two clicks restore the earlier setting.
			XComm1.DisabledServer = !XComm1.DisabledServer;
		}
		private void Command4_Click(System.Object eventSender, System.EventArgs eventArgs)
		{
			XComm1.UnlockMouse();
			My.MyProject.Forms.Form2.Show();
		}
		private void Command7_Click(System.Object eventSender, System.EventArgs eventArgs)
		{
			XComm1.UnlockMouse();
			My.MyProject.Forms.Form3.Show();
		}
	}
}
