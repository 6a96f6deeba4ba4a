using System.Linq;
using System.Windows.Forms;
using Xunit;
using static TestXComm31.Tests.Form1Jobs.Form1Session;

namespace TestXComm31.Tests.Form1Jobs
{
    public class MonitorTests
    {
        [Fact]
        public void StartRegistersTheProgramAndClosingNotifiesTheDriver()
        {
            StandIn.Run(s =>
            {
                // Open has already waited for the ProcessName line, so the first assert needs no
                // wait of its own.
                TestXComm31.Form1 form = Open(s);
                Assert.Contains("XComm ProcessName(MyApp XComm)", s.Lines);

                // Closing is expected to print Ext_Process_Flag with 0 as its last argument, where
                // the running timer sends 1.
                form.Close();

                Assert.Contains("XComm Ext_Process_Flag(1, 1, 0)", s.Lines);
            });
        }

        [Fact]
        public void TimerShowsTheConnectionTaskTimesBuffersAndReadsTheDisplay()
        {
            StandIn.Run(s =>
            {
                // With ConnectSRV True and ConnectWS False only Led1 should light; the scripted
                // TaskTime 12.5 and BufferCount 3 should reach the task labels.
                TestXComm31.Form1 form = Open(s, "ConnectSRV=True", "ConnectWS=False", "TaskTime=12.5", "BufferCount=3");
                // Text5's 4 becomes the first argument of ReadDisplay(4, 1, ), and Check1 is
                // ticked before the wait.
                form.Text5.Text = "4";
                form.Check1.Checked = true;

                // Seeing the ReadDisplay line means at least one tick has run, so the lamp and
                // label asserts below see its results.
                s.WaitFor(() => s.Lines.Contains("XComm ReadDisplay(4, 1, )"));

                Assert.True(form.Led1.Visible);
                Assert.False(form.Led2.Visible);
                Assert.False(form.Led3.Visible);
                // TaskT[0] and TaskT[2] put different prefixes on the same scripted TaskTime, so
                // one value shows in both labels.
                Assert.Equal("Full Refresh 12.5", form.TaskT[0].Text);
                Assert.Equal("HPL Refresh 12.5", form.TaskT[2].Text);
                Assert.Contains("XComm Ext_Process_Flag(1, 1, 1)", s.Lines);
                Assert.Equal("3", form.TaskT[7].Text);
                Assert.Contains("XComm BufferCount(5, 1, 1)", s.Lines);
            });
        }

        [Fact]
        public void WithoutConnectionTheFaultLampIsOnAndTheTaskTimesHidden()
        {
            StandIn.Run(s =>
            {
                TestXComm31.Form1 form = Open(s);

                // With no ConnectSRV=True scripted, the timer is expected to light Led3, hide the
                // task labels and never call TaskTime.
                s.WaitFor(() => form.Led3.Visible);

                Assert.False(form.Led1.Visible);
                Assert.False(form.TaskT[0].Visible);
                Assert.DoesNotContain(s.Lines, l => l.StartsWith("XComm TaskTime("));
            });
        }

        [Fact]
        public void DriverFaultLightsTheFaultLamp()
        {
            StandIn.Run(s =>
            {
                // connected, so only the event lights it (the timer turns it off again)
                TestXComm31.Form1 form = Open(s, "ConnectSRV=True", "XCommFault|server lost");
                // The next tick can hide Led3 again, so the handler latches any moment it became
                // visible instead of reading Visible at the end.
                bool lit = false;
                form.Led3.VisibleChanged += (sender, e) => lit |= form.Led3.Visible;

                s.WaitFor(() => lit);
            });
        }

        [Fact]
        public void SafeInputLampIsOnWhileTheInputIsOff()
        {
            StandIn.Run(s =>
            {
                // IH=False makes the input answer off; IndCass's 7 should appear as the second
                // argument of IH(67, 7, 1).
                TestXComm31.Form1 form = Open(s, "IH=False");
                form.IndCass.Text = "7";

                s.WaitFor(() => s.Lines.Contains("XComm IH(67, 7, 1)"));

                Assert.True(form.Shape3.Visible);
            });
        }

        [Fact]
        public void TimersSkipAnAddressOutsideTheShortRangeAndGoOn()
        {
            StandIn.Run(s =>
            {
                TestXComm31.Form1 form = Open(s, "IH=False");
                // 40000 is above short.MaxValue (32767), so neither address converts, and the
                // timers are expected to skip IH and ReadDisplay rather than stop.
                form.IndCass.Text = "40000";
                form.Text5.Text = "40000";
                form.Check1.Checked = true;
                // ConnectSRV lines mark timer ticks here; waiting for two more than now shows the
                // timers kept running past the bad addresses.
                int ticks = s.Lines.Count(l => l == "XComm ConnectSRV()");

                s.WaitFor(() => s.Lines.Count(l => l == "XComm ConnectSRV()") >= ticks + 2);
                Assert.DoesNotContain(s.Lines, l => l.StartsWith("XComm IH(") || l.StartsWith("XComm ReadDisplay("));

                // With valid addresses typed again, the same timers must send both calls, which
                // shows the earlier skip left them running.
                form.IndCass.Text = "7";
                form.Text5.Text = "4";
                s.WaitFor(() => s.Lines.Contains("XComm IH(67, 7, 1)") && s.Lines.Contains("XComm ReadDisplay(4, 1, )"));
            });
        }

        [Fact]
        public void ConnectionMenuTogglesTheServerAndStartsServerOrWorkstation()
        {
            StandIn.Run(s =>
            {
                TestXComm31.Form1 form = Open(s);

                // Two ChangeConnection clicks should print DisabledServer True and then False,
                // followed by StartServer and StartWorkstation in click order.
                form.ChangeConnection.PerformClick();
                form.ChangeConnection.PerformClick();
                form.StartSrv.PerformClick();
                form.StartWS.PerformClick();

                Assert.Equal(new[] { "XComm DisabledServer = True", "XComm DisabledServer = False", "XComm StartServer()", "XComm StartWorkstation()" },
                    s.Lines.Where(l => l.StartsWith("XComm DisabledServer") || l.StartsWith("XComm Start")));
            });
        }

        [Fact]
        public void ButtonsOpenThePlcTestDeskReaderAuxFlagsAndPlayerForms()
        {
            StandIn.Run(s =>
            {
                TestXComm31.Form1 form = Open(s);

                // Command4, Command7, Command14 and Command15 open Form2, Form3, Form4 and Player,
                // and the count expects UnlockMouse from three of the four clicks.
                form.Command4.PerformClick();
                form.Command7.PerformClick();
                form.Command14.PerformClick();
                form.Command15.PerformClick();

                // OpenForms is copied once so that every Assert.Contains searches the same
                // snapshot.
                Form[] open = Application.OpenForms.Cast<Form>().ToArray();
                Assert.Contains(open, f => f is TestXComm31.Form2);
                Assert.Contains(open, f => f is TestXComm31.Form3);
                Assert.Contains(open, f => f is TestXComm31.Form4);
                Assert.Contains(open, f => f is TestXComm31.Player);
                Assert.Equal(3, s.Lines.Count(l => l == "XComm UnlockMouse()"));
            });
        }
    }
}
