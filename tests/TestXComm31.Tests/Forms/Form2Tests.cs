/*
 * Opens Form2 as the program does, through Form1's Command4 via Open.From. The tests check the
 * XComm calls its buttons send and the values its monitor timer shows. Button tests read the
 * printed lines right after PerformClick, because the click handler runs synchronously. Monitor
 * tests script the answers before opening and then use WaitFor, since those values arrive on timer
 * ticks. Each expected line shows where a typed text box value lands in the printed argument list.
 */
using System.Drawing;
using System.Linq;
using Xunit;

namespace TestXComm31.Tests.Forms
{
    public class Form2Tests
    {
        /// <summary>
        /// Form1 is shown first so that its XComm control exists with a handle; the second lambda
        /// then reads the default Form2 instance that the click opened.
        /// </summary>
        private static Form2 OpenForm2() => Open.From(f => f.Command4, () => My.MyProject.Forms.Form2);

        [Fact]
        public void VariableReadSendsAddressAndValueAndShowsTheAnswer()
        {
            StandIn.Run(s =>
            {
                // DT=42 is scripted before OpenForm2 shows Form1 and so creates the control that
                // reads it.
                s.Script("DT=42");
                Form2 form = OpenForm2();
                form.Text3.Text = "20";
                form.Text2.Text = "7";

                // Text3's 20 becomes the first DT argument and Text2's 7 the fifth, and the
                // scripted answer 42 goes into Text1.
                form.Command1.PerformClick();

                Assert.Contains("XComm DT(20, 1, 1, False, 7, pippo)", s.Lines);
                Assert.Equal("42", form.Text1.Text);
            });
        }

        [Fact]
        public void FlagButtonsSwitchTheTypedAddressOnAndOff()
        {
            StandIn.Run(s =>
            {
                Form2 form = OpenForm2();
                form.Text5.Text = "41";
                form.Text9.Text = "3";

                // Command21 and Command22 send WY on Text5's address 41 with 1 and then 0 as the
                // fourth argument, and Command14 sends K1 on Text9's 3.
                form.Command21.PerformClick();
                form.Command22.PerformClick();
                form.Command14.PerformClick();

                Assert.Equal(new[] { "XComm WY(41, 1, 1, 1, pippo)", "XComm WY(41, 1, 1, 0, pippo)", "XComm K1(3, 1, pippo)" },
                    s.Lines.Where(l => l.StartsWith("XComm WY(41") || l.StartsWith("XComm K1(3, 1")));
            });
        }

        [Fact]
        public void FlagMonitorShowsWhatThePlcAnswers()
        {
            StandIn.Run(s =>
            {
                // The monitor is expected to read the address 6 typed in Text4 and show the
                // scripted True in Label1[4] and 21.5 in Text11.
                s.Script("PLC_IN=True", "DataPoint=21.5");
                Form2 form = OpenForm2();
                form.Text4.Text = "6";

                s.WaitFor(() => form.Label1[4].Text == "True" && form.Text11.Text == "21.5");

                Assert.Contains("XComm PLC_IN(6, 1, 1)", s.Lines);
                // The data point is read by the name TempRoom101 with its last two arguments
                // empty.
                Assert.Contains("XComm DataPoint(TempRoom101, , )", s.Lines);
            });
        }

        [Fact]
        public void DataPointWriteSendsNameAndValue()
        {
            StandIn.Run(s =>
            {
                Form2 form = OpenForm2();
                form.Text10.Text = "Room7";
                form.Text12.Text = "99";

                form.Command16.PerformClick();

                Assert.Contains("XComm DataPoint(Room7, 99, pippo)", s.Lines);
            });
        }

        [Fact]
        public void HomePlcOutputButtonsSendOneOutputOrAll()
        {
            StandIn.Run(s =>
            {
                Form2 form = OpenForm2();
                form.Text13.Text = "4";

                // Text13's 4 is the first OH argument; the MDT prefix is built from Label1[18]'s
                // text rather than from a fixed value.
                form.Command3.PerformClick();
                form.Command12.PerformClick();
                form.Command18.PerformClick();

                Assert.Contains("XComm OH(4, 3, 1, 1, pippo)", s.Lines);
                Assert.Contains("XComm SetAllOutput(0000330000000000, 1, 1, pippo)", s.Lines);
                Assert.Contains(s.Lines, l => l.StartsWith("XComm MDT(" + form.Label1[18].Text + ", 50, 100, 1, 1"));
            });
        }

        [Fact]
        public void HomePlcMonitorLightsInputsAndShowsCounters()
        {
            StandIn.Run(s =>
            {
                // IH=True should turn Label5[0] Lime; waiting for CounterIn1's 17 in
                // CounterValue[1] makes sure the monitor has run.
                s.Script("IH=True", "CounterIn1=17");
                Form2 form = OpenForm2();

                s.WaitFor(() => form.CounterValue[1].Text == "17");

                Assert.Equal(Color.Lime, form.Label5[0].BackColor);
                Assert.Equal("True", form.Label1[16].Text);
                Assert.Contains("XComm IH(4, 3, 1)", s.Lines);
            });
        }

        [Fact]
        public void MonitorsSkipAnAddressThatIsNoShortAndGoOn()
        {
            StandIn.Run(s =>
            {
                s.Script("DataPoint=21.5", "CounterIn1=17");
                Form2 form = OpenForm2();
                // Empty text, a non-number and 40000 (beyond short's 32767) each break one
                // address, so K0, K1, OH and HP_ReadIO are expected to be skipped.
                form.Text8.Text = "";
                form.Text9.Text = "x";
                form.Text13.Text = "";
                form.Text14.Text = "40000";
                form.Text18.Text = "40000";

                // Two DTHP(40000, ...) lines show that the monitor ticked at least twice with
                // these values.
                s.WaitFor(() => s.Lines.Count(l => l == "XComm DTHP(40000, 5, 1, 1, , )") >= 2);
                // Text11 and CounterValue[1] still being filled shows that the reads after the
                // skipped ones went on.
                s.WaitFor(() => form.Text11.Text == "21.5" && form.CounterValue[1].Text == "17");

                Assert.DoesNotContain(s.Lines, l => l.StartsWith("XComm K0(") || l.StartsWith("XComm K1(") || l.StartsWith("XComm OH(") || l.StartsWith("XComm HP_ReadIO("));
            });
        }

        [Fact]
        public void ReadCounterAsksForTheCounters()
        {
            StandIn.Run(s =>
            {
                Form2 form = OpenForm2();

                form.Command19.PerformClick();

                Assert.Contains("XComm ReadCounter(3, 1)", s.Lines);
            });
        }

        [Fact]
        public void HpWordIsWrittenAndMonitored()
        {
            StandIn.Run(s =>
            {
                s.Script("DTHP=77");
                Form2 form = OpenForm2();
                form.Text18.Text = "12";
                form.Text19.Text = "300";

                // Command20 writes Text19's 300 to Text18's address 12; the monitor reads it back
                // as the scripted 77, and with no HP_ReadIO answer Text20 shows sixteen zeros.
                form.Command20.PerformClick();
                s.WaitFor(() => form.Text15.Text == "77");

                Assert.Contains("XComm DTHP(12, 1, 1, 1, 300, pippo)", s.Lines);
                Assert.Contains("XComm HP_ReadIO(12, 1, 1)", s.Lines);
                Assert.Equal(new string('0', 16), form.Text20.Text);
            });
        }

        [Fact]
        public void StressTestRunsOnlyWhileItsBoxesAreTicked()
        {
            StandIn.Run(s =>
            {
                Form2 form = OpenForm2();
                // With Check1, Check6 and Check8 ticked, the timer is expected to send the WR and
                // DTHP stress writes.
                form.Check1.Checked = true;
                form.Check6.Checked = true;
                form.Check8.Checked = true;

                s.WaitFor(() => s.Lines.Contains("XComm WR(0, 1, 1, 1, pippo)") && s.Lines.Contains("XComm DTHP(2035, 1, 1, 1, 35, pippo)"));
                form.Check6.Checked = false;
                form.Check8.Checked = false;
                // DoEvents runs any pending tick before counting, so the lines after count come
                // from ticks that saw the boxes cleared.
                System.Windows.Forms.Application.DoEvents();
                int count = s.Lines.Length;
                // CallFilter(10) after the count shows the timer still runs, while the absence of
                // WR and DTHP(20 writes shows that the cleared boxes stopped them.
                s.WaitFor(() => s.Lines.Skip(count).Contains("XComm CallFilter(10)"));

                Assert.DoesNotContain(s.Lines.Skip(count), l => l.StartsWith("XComm WR(0, 1, 1, 1,") || l.StartsWith("XComm DTHP(20"));
            });
        }
    }
}
