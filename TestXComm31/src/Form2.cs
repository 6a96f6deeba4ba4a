/*
 * Handles Form2's buttons and polling timers as a manual test panel for the AxXComm control held
 * by Form1's default instance. Every handler fetches My.MyProject.Forms.Form1.XComm1, takes
 * addresses and values from Form2's text boxes or fixed literals, and calls one member of the
 * control. Several buttons pass a value by ref and copy it back into its text box afterwards, and
 * results go to Text1, labels or other boxes. Timer1, Timer2 and Timer4 poll values onto the form,
 * while Timer3 writes Check1 to Check7 while Check6 is set.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.Compatibility.VB6;
using System;
using System.Drawing;
using System.Windows.Forms;

namespace TestXComm31 {
	internal partial class Form2 : Form {

		/// <summary>
		/// Sends the Text3 address and the Text2 value with shortDt false. Because value goes in by
		/// ref, whatever the control leaves in it replaces Text2, and the integer result is shown
		/// in Text1. Command8 repeats this call shape through LDT with shortDt true.
		/// </summary>
		private void Command1_Click(System.Object eventSender, System.EventArgs eventArgs) {
            TextBox resultBox = Text1;
            AxDrive_Xcomm.AxXComm xcomm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            string address = Text3.Text;
            short optA = 1;
            short optB = 1;
            bool shortDt = false;
            TextBox valueBox = Text2;
            string value = valueBox.Text;
            // The literal "pippo" goes in as the last ref argument of every value-carrying call in
            // these handlers, and nothing reads it back afterwards.
            string dummy = "pippo";
            int result = xcomm.DT(address, ref optA, ref optB, ref shortDt, ref value, ref dummy);
            valueBox.Text = value;
            resultBox.Text = Conversions.ToString(result);
		}

		/// <summary>
		/// Command10 and Command9 send "1" and "0" through WL to the Text7 address; Timer1 shows
		/// that address back in Label1[8].
		/// </summary>
		private void Command10_Click(System.Object eventSender, System.EventArgs eventArgs) {
            AxDrive_Xcomm.AxXComm xcomm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            string address = Text7.Text;
            short optA = 1;
            short optB = 1;
            string value = Conversions.ToString(1);
            string dummy = "pippo";
            xcomm.WL(address, ref optA, ref optB, ref value, ref dummy);
		}

		/// <summary>
		/// Command11 and Command12 pass SetAllOutput 16-character strings that differ only in their
		/// first four characters, "1111" here and "0000" in Command12. The string goes in by ref,
		/// but nothing is copied back to the form.
		/// </summary>
		private void Command11_Click(System.Object eventSender, System.EventArgs eventArgs) {
            AxDrive_Xcomm.AxXComm xcomm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            string outputs = "1111330000000000";
            short optA = 1;
            short optB = 1;
            string dummy = "pippo";
            xcomm.SetAllOutput(ref outputs, ref optA, ref optB, ref dummy);
		}

		private void Command12_Click(System.Object eventSender, System.EventArgs eventArgs) {
            AxDrive_Xcomm.AxXComm xcomm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            string outputs = "0000330000000000";
            short optA = 1;
            short optB = 1;
            string dummy = "pippo";
            xcomm.SetAllOutput(ref outputs, ref optA, ref optB, ref dummy);
		}

		/// <summary>
		/// Text9 must convert to a short. Non-numeric text throws InvalidCastException, and a value
		/// outside -32768 to 32767 throws OverflowException; either ends the click before K1 runs.
		/// Command13 sends "0" and Command14 sends "1".
		/// </summary>
		private void Command13_Click(System.Object eventSender, System.EventArgs eventArgs) {
            AxDrive_Xcomm.AxXComm xcomm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            short address = Conversions.ToShort(Text9.Text);
            string value = Conversions.ToString(0);
            string dummy = "pippo";
            xcomm.K1(address, ref value, ref dummy);
		}

		private void Command14_Click(System.Object eventSender, System.EventArgs eventArgs) {
            AxDrive_Xcomm.AxXComm xcomm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            short address = Conversions.ToShort(Text9.Text);
            string value = Conversions.ToString(1);
            string dummy = "pippo";
            xcomm.K1(address, ref value, ref dummy);
		}

		/// <summary>
		/// WK1 takes only the address and the ref value. The value is copied back to Text2 and the
		/// string result shown in Text1; Command2 does the same through WK0 with one extra option
		/// of 1.
		/// </summary>
		private void Command15_Click(System.Object eventSender, System.EventArgs eventArgs) {
            TextBox resultBox = Text1;
            AxDrive_Xcomm.AxXComm xcomm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            short address = Conversions.ToShort(Text3.Text);
            TextBox valueBox = Text2;
            string value = valueBox.Text;
            string dummy = "pippo";
            string result = xcomm.WK1(address, ref value, ref dummy);
            valueBox.Text = value;
            resultBox.Text = result;
		}

		/// <summary>
		/// Passes Text12 by ref to the three-argument DataPoint and writes it back. Timer1 calls
		/// the one-argument DataPoint with the same Text10 address and shows that result in Text11.
		/// </summary>
		private void Command16_Click(System.Object eventSender, System.EventArgs eventArgs) {
            AxDrive_Xcomm.AxXComm xcomm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            string address = Text10.Text;
            TextBox valueBox = Text12;
            string value = valueBox.Text;
            string dummy = "pippo";
            xcomm.DataPoint(address, ref value, ref dummy);
            valueBox.Text = value;
		}

		/// <summary>
		/// Command17 and Command3 call OH at the Text13 address with options 3 and 1, sending "0"
		/// and "1". Timer2 reads the same address through the three-argument OH.
		/// </summary>
		private void Command17_Click(System.Object eventSender, System.EventArgs eventArgs) {
            AxDrive_Xcomm.AxXComm xcomm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            short address = Conversions.ToShort(Text13.Text);
            short optA = 3;
            short optB = 1;
            string value = Conversions.ToString(0);
            string dummy = "pippo";
            xcomm.OH(address, ref optA, ref optB, ref value, ref dummy);
		}

		/// <summary>
		/// The address comes from the text of Label1[18], not from a text box. Text16 and Text17 go
		/// in by ref, but their possibly changed values are not copied back.
		/// </summary>
		private void Command18_Click(System.Object eventSender, System.EventArgs eventArgs) {
            AxDrive_Xcomm.AxXComm xcomm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            string address = Label1[18].Text;
            string firstValue = Text16.Text;
            string secondValue = Text17.Text;
            short optA = 1;
            short optB = 1;
            xcomm.MDT(address, ref firstValue, ref secondValue, ref optA, ref optB);
		}

		/// <summary>
		/// Nothing from this call reaches the form. Mode 3 is the same value Timer2 passes to
		/// CounterIn1 to CounterIn3.
		/// </summary>
		private void Command19_Click(System.Object eventSender, System.EventArgs eventArgs) {
            AxDrive_Xcomm.AxXComm xcomm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            int mode = 3;
            short optA = 1;
            xcomm.ReadCounter((short)mode, ref optA);
		}

		private void Command2_Click(System.Object eventSender, System.EventArgs eventArgs) {
            TextBox resultBox = Text1;
            AxDrive_Xcomm.AxXComm xcomm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            short address = Conversions.ToShort(Text3.Text);
            short optA = 1;
            TextBox valueBox = Text2;
            string value = valueBox.Text;
            string dummy = "pippo";
            string result = xcomm.WK0(address, ref optA, ref value, ref dummy);
            valueBox.Text = value;
            resultBox.Text = result;
		}

		private void Command20_Click(System.Object eventSender, System.EventArgs eventArgs) {
            AxDrive_Xcomm.AxXComm xcomm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            // Conversion.Val reads only the leading number of Text18, so "12abc" becomes "12" and
            // "abc" becomes "0". This never throws, unlike the ToShort paths elsewhere.
            string address = Conversions.ToString(Conversion.Val(Text18.Text));
            short optA = 1;
            short optB = 1;
            short optC = 1;
            // ToInteger rounds a decimal entry such as "2.7" to 3. It throws on non-numeric text,
            // ending the click before DTHP runs.
            string value = Conversions.ToString(Conversions.ToInteger(Text19.Text));
            string dummy = "pippo";
            xcomm.DTHP(address, ref optA, ref optB, ref optC, ref value, ref dummy);
		}

		private void Command21_Click(System.Object eventSender, System.EventArgs eventArgs) {
            AxDrive_Xcomm.AxXComm xcomm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            string address = Text5.Text;
            short optA = 1;
            short optB = 1;
            string value = Conversions.ToString(1);
            string dummy = "pippo";
            xcomm.WY(address, ref optA, ref optB, ref value, ref dummy);
		}

		/// <summary>
		/// Command21 and Command22 write "1" and "0" through WY to the Text5 address, the same
		/// address Timer1 reads into Label1[5] via PLC_OUT.
		/// </summary>
		private void Command22_Click(System.Object eventSender, System.EventArgs eventArgs) {
            AxDrive_Xcomm.AxXComm xcomm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            string address = Text5.Text;
            short optA = 1;
            short optB = 1;
            string value = Conversions.ToString(0);
            string dummy = "pippo";
            xcomm.WY(address, ref optA, ref optB, ref value, ref dummy);
		}

		/// <summary>
		/// MSV here and MEV in Command23 both use option 4 at the Text3 address. MSV's string
		/// result goes straight to Text1, while MEV carries Text2 by ref and copies it back.
		/// </summary>
		private void Command24_Click(System.Object eventSender, System.EventArgs eventArgs) {
            TextBox resultBox = Text1;
            AxDrive_Xcomm.AxXComm xcomm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            short address = Conversions.ToShort(Text3.Text);
            short optA = 4;
            short optB = 1;
            resultBox.Text = xcomm.MSV(address, ref optA, ref optB);
		}

		private void Command23_Click(System.Object eventSender, System.EventArgs eventArgs) {
            AxDrive_Xcomm.AxXComm xcomm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            short address = Conversions.ToShort(Text3.Text);
            short optA = 4;
            short optB = 1;
            TextBox valueBox = Text2;
            string value = valueBox.Text;
            string dummy = "pippo";
            xcomm.MEV(address, ref optA, ref optB, ref value, ref dummy);
            valueBox.Text = value;
		}

		private void Command3_Click(System.Object eventSender, System.EventArgs eventArgs) {
            AxDrive_Xcomm.AxXComm xcomm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            short address = Conversions.ToShort(Text13.Text);
            short optA = 3;
            short optB = 1;
            string value = Conversions.ToString(1);
            string dummy = "pippo";
            xcomm.OH(address, ref optA, ref optB, ref value, ref dummy);
		}

		/// <summary>
		/// Command4 and Command5 send "1" and "0" through WR to the Text6 address, which Timer1
		/// reads back into Label1[7].
		/// </summary>
		private void Command4_Click(System.Object eventSender, System.EventArgs eventArgs) {
            AxDrive_Xcomm.AxXComm xcomm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            string address = Text6.Text;
            short optA = 1;
            short optB = 1;
            string value = Conversions.ToString(1);
            string dummy = "pippo";
            xcomm.WR(address, ref optA, ref optB, ref value, ref dummy);
		}

		private void Command5_Click(System.Object eventSender, System.EventArgs eventArgs) {
            AxDrive_Xcomm.AxXComm xcomm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            string address = Text6.Text;
            short optA = 1;
            short optB = 1;
            string value = Conversions.ToString(0);
            string dummy = "pippo";
            xcomm.WR(address, ref optA, ref optB, ref value, ref dummy);
		}

		/// <summary>
		/// SV's integer result goes to Text1 and the ref value back to Text2. Timer3 calls the same
		/// member at the fixed address "6".
		/// </summary>
		private void Command6_Click(System.Object eventSender, System.EventArgs eventArgs) {
            TextBox resultBox = Text1;
            AxDrive_Xcomm.AxXComm xcomm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            string address = Text3.Text;
            short optA = 1;
            short optB = 1;
            TextBox valueBox = Text2;
            string value = valueBox.Text;
            string dummy = "pippo";
            int result = xcomm.SV(address, ref optA, ref optB, ref value, ref dummy);
            valueBox.Text = value;
            resultBox.Text = Conversions.ToString(result);
		}

		/// <summary>
		/// EV takes only the address and two options, so nothing here is copied back into Text2.
		/// </summary>
		private void Command7_Click(System.Object eventSender, System.EventArgs eventArgs) {
            TextBox resultBox = Text1;
            AxDrive_Xcomm.AxXComm xcomm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            string address = Text3.Text;
            short optA = 1;
            short optB = 1;
            resultBox.Text = Conversions.ToString(xcomm.EV(address, ref optA, ref optB));
		}

		private void Command8_Click(System.Object eventSender, System.EventArgs eventArgs) {
            TextBox resultBox = Text1;
            AxDrive_Xcomm.AxXComm xcomm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            string address = Text3.Text;
            short optA = 1;
            short optB = 1;
            bool shortDt = true;
            TextBox valueBox = Text2;
            string value = valueBox.Text;
            string dummy = "pippo";
            int result = xcomm.LDT(address, ref optA, ref optB, ref shortDt, ref value, ref dummy);
            valueBox.Text = value;
            resultBox.Text = Conversions.ToString(result);
		}

		private void Command9_Click(System.Object eventSender, System.EventArgs eventArgs) {
            AxDrive_Xcomm.AxXComm xcomm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            string address = Text7.Text;
            short optA = 1;
            short optB = 1;
            string value = Conversions.ToString(0);
            string dummy = "pippo";
            xcomm.WL(address, ref optA, ref optB, ref value, ref dummy);
		}

		/// <summary>
		/// Each tick calls CallFilter(10) first, then refreshes Label1[4], [5], [7], [8], [9] and
		/// [10] and Text11 from the addresses in Text4 to Text10, in that order.
		/// </summary>
		private void Timer1_Tick(System.Object eventSender, System.EventArgs eventArgs) {
            TestXComm31.My.MyProject.Forms.Form1.XComm1.CallFilter(10);
            Label inputLabel = Label1[4];
            AxDrive_Xcomm.AxXComm inputComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            string inputAddress = Text4.Text;
            short optA = 1;
            short optB = 1;
            inputLabel.Text = Conversions.ToString(inputComm.PLC_IN(inputAddress, ref optA, ref optB));
            Label outputLabel = Label1[5];
            AxDrive_Xcomm.AxXComm outputComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            string outputAddress = Text5.Text;
            // The option variables go in by ref, so they are set back to 1 before each call;
            // otherwise a value changed by the previous call would carry into the next one.
            optB = 1;
            optA = 1;
            outputLabel.Text = Conversions.ToString(outputComm.PLC_OUT(outputAddress, ref optB, ref optA));
            Label relayLabel = Label1[7];
            AxDrive_Xcomm.AxXComm relayComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            string relayAddress = Text6.Text;
            optB = 1;
            optA = 1;
            relayLabel.Text = Conversions.ToString(relayComm.WR(relayAddress, ref optB, ref optA));
            Label latchLabel = Label1[8];
            AxDrive_Xcomm.AxXComm latchComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            string latchAddress = Text7.Text;
            optB = 1;
            optA = 1;
            latchLabel.Text = Conversions.ToString(latchComm.WL(latchAddress, ref optB, ref optA));
            Label markerLabel = Label1[9];
            AxDrive_Xcomm.AxXComm markerComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            // Text8 and Text9 must parse as shorts. Each try block catches only these two
            // conversion errors, so a bad entry leaves the label's old text while the rest of the
            // tick still runs.
            try {
                short markerAddress = Conversions.ToShort(Text8.Text);
                optB = 1;
                markerLabel.Text = Conversions.ToString(markerComm.K0(markerAddress, ref optB));
            } catch (InvalidCastException) { } catch (OverflowException) { }
            try {
                Label1[10].Text = Conversions.ToString(TestXComm31.My.MyProject.Forms.Form1.XComm1.K1(Conversions.ToShort(Text9.Text)));
            } catch (InvalidCastException) { } catch (OverflowException) { }
            // Sits outside the try blocks and runs after every label above has been updated.
            Text11.Text = TestXComm31.My.MyProject.Forms.Form1.XComm1.DataPoint(Text10.Text);
		}

		/// <summary>
		/// Polls OH at the Text13 address and IH at the Text14 address, then colours Label5[0] to
		/// Label5[2] from IH on inputs 2 to 4. Finally it fills CounterValue[1] to [3] from
		/// CounterIn1 to CounterIn3, each with mode 3.
		/// </summary>
		private void Timer2_Tick(System.Object eventSender, System.EventArgs eventArgs) {
            TestXComm31.My.MyProject.Forms.Form1.XComm1.CallFilter(10);
            Label outputLabel = Label1[15];
            AxDrive_Xcomm.AxXComm outputComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            short index;
            short optA = 3;
            short optB = 1;
            try {
                short outputAddress = Conversions.ToShort(Text13.Text);
                outputLabel.Text = Conversions.ToString(outputComm.OH(outputAddress, ref optA, ref optB));
            } catch (InvalidCastException) { } catch (OverflowException) { }
            Label inputLabel = Label1[16];
            AxDrive_Xcomm.AxXComm inputComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            try {
                short inputAddress = Conversions.ToShort(Text14.Text);
                // Both options are reset before IH because OH received them by ref. IH gets 3 then
                // 1, the same order OH received them in.
                optB = 3;
                optA = 1;
                inputLabel.Text = Conversions.ToString(inputComm.IH(inputAddress, ref optB, ref optA));
            } catch (InvalidCastException) { } catch (OverflowException) { }
            // The do-while tests after the body, so index runs 0, 1 and 2, and lampInput = index +
            // 2 gives inputs 2, 3 and 4. The checked casts cannot overflow in this range.
            index = 0;
			do {
                AxDrive_Xcomm.AxXComm lampComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
                short lampInput = checked((short)(index + 2));
                optB = 3;
                optA = 1;
                // A true IH result colours the lamp Lime; otherwise the colour built from OLE
                // value 14737632 is set, so the lamp follows every change of state.
                if (lampComm.IH(lampInput, ref optB, ref optA)) 
                    Label5[index].BackColor = Color.Lime; 
                else {
                    Label5[index].BackColor = System.Drawing.ColorTranslator.FromOle(14737632);
                }
                index = checked((short)(index + 1));
			} while (index <= 2);
            Label firstCounterLabel = CounterValue[1];
            AxDrive_Xcomm.AxXComm firstCounterComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            int firstMode = 3;
            optB = 1;
            firstCounterLabel.Text = firstCounterComm.CounterIn1((short)firstMode, ref optB);
            Label secondCounterLabel = CounterValue[2];
            AxDrive_Xcomm.AxXComm secondCounterComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            int secondMode = 3;
            optB = 1;
            secondCounterLabel.Text = secondCounterComm.CounterIn2((short)secondMode, ref optB);
            Label thirdCounterLabel = CounterValue[3];
            AxDrive_Xcomm.AxXComm thirdCounterComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            int thirdMode = 3;
            optB = 1;
            thirdCounterLabel.Text = thirdCounterComm.CounterIn3((short)thirdMode, ref optB);
		}

		/// <summary>
		/// Runs only while Check6 is not Unchecked. Each CheckState goes out as its integer: 0 for
		/// Unchecked, 1 for Checked, 2 for Indeterminate. Ticking Check1, for example, writes "1"
		/// through WR at address "0". The addresses are fixed: WR, WL and WY at "0", DT at "1000",
		/// LDT at "5", SV at "6".
		/// </summary>
		private void Timer3_Tick(System.Object eventSender, System.EventArgs eventArgs) {
			if (Check6.CheckState != CheckState.Unchecked) {
                TestXComm31.My.MyProject.Forms.Form1.XComm1.CallFilter(10);
                AxDrive_Xcomm.AxXComm relayComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
                string relayAddress = Conversions.ToString(0);
                short optA = 1;
                short optB = 1;
                string textA = Conversions.ToString((int)Check1.CheckState);
                string textB = "pippo";
                relayComm.WR(relayAddress, ref optA, ref optB, ref textA, ref textB);
                AxDrive_Xcomm.AxXComm latchComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
                string latchAddress = Conversions.ToString(0);
                optB = 1;
                optA = 1;
                textB = Conversions.ToString((int)Check2.CheckState);
                textA = "pippo";
                latchComm.WL(latchAddress, ref optB, ref optA, ref textB, ref textA);
                AxDrive_Xcomm.AxXComm outputComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
                string outputAddress = Conversions.ToString(0);
                optB = 1;
                optA = 1;
                textB = Conversions.ToString((int)Check3.CheckState);
                textA = "pippo";
                outputComm.WY(outputAddress, ref optB, ref optA, ref textB, ref textA);
                AxDrive_Xcomm.AxXComm timerComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
                string timerAddress = Conversions.ToString(1000);
                optB = 1;
                optA = 1;
                bool shortDt = false;
                textB = Conversions.ToString((int)Check4.CheckState);
                textA = "pippo";
                timerComm.DT(timerAddress, ref optB, ref optA, ref shortDt, ref textB, ref textA);
                AxDrive_Xcomm.AxXComm longTimerComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
                string longTimerAddress = Conversions.ToString(5);
                optB = 1;
                optA = 1;
                shortDt = false;
                textB = Conversions.ToString((int)Check5.CheckState);
                textA = "pippo";
                longTimerComm.LDT(longTimerAddress, ref optB, ref optA, ref shortDt, ref textB, ref textA);
                AxDrive_Xcomm.AxXComm setValueComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
                string setValueAddress = Conversions.ToString(6);
                optB = 1;
                optA = 1;
                textB = Conversions.ToString((int)Check7.CheckState);
                textA = "pippo";
                setValueComm.SV(setValueAddress, ref optB, ref optA, ref textB, ref textA);
			}
		}

		/// <summary>
		/// Shows the four-argument DTHP result for the Val(Text18) address in Text15. Then, if
		/// Module1.TryValShort accepts Text18, it writes a 16-character picture of HP_ReadIO's bits
		/// into Text20.
		/// </summary>
		private void Timer4_Tick(System.Object eventSender, System.EventArgs eventArgs) {
            TextBox counterBox = Text15;
            AxDrive_Xcomm.AxXComm counterComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            string counterAddress = Conversions.ToString(Conversion.Val(Text18.Text));
            short mode = 5;
            short optA = 1;
            short optB = 1;
            counterBox.Text = Conversions.ToString(counterComm.DTHP(counterAddress, ref mode, ref optA, ref optB));
            TextBox bitsBox = Text20;
            string[] bits = new string[16];
            AxDrive_Xcomm.AxXComm ioComm;
            short ioAddress;
            Drive_Xcomm.Flag io;
            // When TryValShort returns false, only the bit display is skipped; the DTHP read above
            // has already updated Text15, and Text20 keeps its old text.
            if (!Module1.TryValShort(Text18.Text, out _)) return;

            ioComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            // Math.Round followed by the checked cast turns "12.6" into 13; a result past 32767
            // would throw OverflowException.
            ioAddress = checked((short)Math.Round(Conversion.Val(Text18.Text)));
            optA = 1;
            optB = 1;
            // HP_ReadIO is called afresh for each of the 16 bits, so one tick makes 16 reads plus
            // the DTHP read. Each character can therefore come from a different read.
            io = ioComm.HP_ReadIO(ioAddress, ref optA, ref optB);
            // bits[0] takes BIT15 and bits[15] takes BIT0, so Text20 shows the highest bit on the
            // left. Math.Abs turns a flag whose integer is -1 into "1".
            bits[0] = Strings.Trim(Conversions.ToString(Math.Abs((int)io.BIT15)));

            ioComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            ioAddress = checked((short)Math.Round(Conversion.Val(Text18.Text)));
            optA = 1;
            optB = 1;
            io = ioComm.HP_ReadIO(ioAddress, ref optA, ref optB);
            bits[1] = Strings.Trim(Conversions.ToString(Math.Abs((int)io.BIT14)));

            ioComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            ioAddress = checked((short)Math.Round(Conversion.Val(Text18.Text)));
            optA = 1;
            optB = 1;
            io = ioComm.HP_ReadIO(ioAddress, ref optA, ref optB);
            bits[2] = Strings.Trim(Conversions.ToString(Math.Abs((int)io.BIT13)));

            ioComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            ioAddress = checked((short)Math.Round(Conversion.Val(Text18.Text)));
            optA = 1;
            optB = 1;
            io = ioComm.HP_ReadIO(ioAddress, ref optA, ref optB);
            bits[3] = Strings.Trim(Conversions.ToString(Math.Abs((int)io.BIT12)));

            ioComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            ioAddress = checked((short)Math.Round(Conversion.Val(Text18.Text)));
            optA = 1;
            optB = 1;
            io = ioComm.HP_ReadIO(ioAddress, ref optA, ref optB);
            bits[4] = Strings.Trim(Conversions.ToString(Math.Abs((int)io.BIT11)));

            ioComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            ioAddress = checked((short)Math.Round(Conversion.Val(Text18.Text)));
            optA = 1;
            optB = 1;
            io = ioComm.HP_ReadIO(ioAddress, ref optA, ref optB);
            bits[5] = Strings.Trim(Conversions.ToString(Math.Abs((int)io.BIT10)));

            ioComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            ioAddress = checked((short)Math.Round(Conversion.Val(Text18.Text)));
            optA = 1;
            optB = 1;
            io = ioComm.HP_ReadIO(ioAddress, ref optA, ref optB);
            bits[6] = Strings.Trim(Conversions.ToString(Math.Abs((int)io.BIT9)));

            ioComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            ioAddress = checked((short)Math.Round(Conversion.Val(Text18.Text)));
            optA = 1;
            optB = 1;
            io = ioComm.HP_ReadIO(ioAddress, ref optA, ref optB);
            bits[7] = Strings.Trim(Conversions.ToString(Math.Abs((int)io.BIT8)));

            ioComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            ioAddress = checked((short)Math.Round(Conversion.Val(Text18.Text)));
            optA = 1;
            optB = 1;
            io = ioComm.HP_ReadIO(ioAddress, ref optA, ref optB);
            bits[8] = Strings.Trim(Conversions.ToString(Math.Abs((int)io.BIT7)));

            ioComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            ioAddress = checked((short)Math.Round(Conversion.Val(Text18.Text)));
            optA = 1;
            optB = 1;
            io = ioComm.HP_ReadIO(ioAddress, ref optA, ref optB);
            bits[9] = Strings.Trim(Conversions.ToString(Math.Abs((int)io.BIT6)));

            ioComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            ioAddress = checked((short)Math.Round(Conversion.Val(Text18.Text)));
            optA = 1;
            optB = 1;
            io = ioComm.HP_ReadIO(ioAddress, ref optA, ref optB);
            bits[10] = Strings.Trim(Conversions.ToString(Math.Abs((int)io.BIT5)));

            ioComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            ioAddress = checked((short)Math.Round(Conversion.Val(Text18.Text)));
            optA = 1;
            optB = 1;
            io = ioComm.HP_ReadIO(ioAddress, ref optA, ref optB);
            bits[11] = Strings.Trim(Conversions.ToString(Math.Abs((int)io.BIT4)));

            ioComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            ioAddress = checked((short)Math.Round(Conversion.Val(Text18.Text)));
            optA = 1;
            optB = 1;
            io = ioComm.HP_ReadIO(ioAddress, ref optA, ref optB);
            bits[12] = Strings.Trim(Conversions.ToString(Math.Abs((int)io.BIT3)));

            ioComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            ioAddress = checked((short)Math.Round(Conversion.Val(Text18.Text)));
            optA = 1;
            optB = 1;
            io = ioComm.HP_ReadIO(ioAddress, ref optA, ref optB);
            bits[13] = Strings.Trim(Conversions.ToString(Math.Abs((int)io.BIT2)));

            ioComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            ioAddress = checked((short)Math.Round(Conversion.Val(Text18.Text)));
            optA = 1;
            optB = 1;
            io = ioComm.HP_ReadIO(ioAddress, ref optA, ref optB);
            bits[14] = Strings.Trim(Conversions.ToString(Math.Abs((int)io.BIT1)));

            ioComm = TestXComm31.My.MyProject.Forms.Form1.XComm1;
            ioAddress = checked((short)Math.Round(Conversion.Val(Text18.Text)));
            optA = 1;
            optB = 1;
            io = ioComm.HP_ReadIO(ioAddress, ref optA, ref optB);
            bits[15] = Strings.Trim(Conversions.ToString(Math.Abs((int)io.BIT0)));

            // For example, BIT15 as -1, BIT0 as 1 and every other flag 0 give "1000000000000001".
            bitsBox.Text = string.Concat(bits);
		}
	}
}
