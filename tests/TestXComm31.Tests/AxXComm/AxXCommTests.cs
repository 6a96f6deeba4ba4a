/*
 * Drives the ActiveX wrapper AxDrive_Xcomm.AxXComm hosted on a shown form inside StandIn.Run.
 * Before creating the control, each test sets scripted replies or events with s.Script. The first
 * test compares s.Lines with the calls and property set expected to reach the control. The second
 * test checks that a scripted ReadCardB event arrives with every field typed and valued as
 * scripted.
 */
using System.Windows.Forms;
using Xunit;

namespace TestXComm31.Tests.AxXComm
{
    public class AxXCommTests
    {
        /// <summary>
        /// Sets the wrapper up the way designer code does: BeginInit, name, add to a form, EndInit,
        /// then Show, which creates the form's handle and with it the hosted control before any
        /// call is made.
        /// </summary>
        private static AxDrive_Xcomm.AxXComm OnAForm()
        {
            Form form = new Form();
            AxDrive_Xcomm.AxXComm xcomm = new AxDrive_Xcomm.AxXComm();
            ((System.ComponentModel.ISupportInitialize)xcomm).BeginInit();
            xcomm.Name = "XComm1";
            form.Controls.Add(xcomm);
            ((System.ComponentModel.ISupportInitialize)xcomm).EndInit();
            form.Show();
            return xcomm;
        }

        [Fact]
        public void MethodCallsAndPropertiesReachTheControl()
        {
            StandIn.Run(s =>
            {
                // OH=True scripts the reply, so both OH overloads are expected to return true.
                s.Script("OH=True");
                AxDrive_Xcomm.AxXComm xcomm = OnAForm();
                short ind = 1, srv = 1;
                string value = "1", code = "pippo";

                Assert.True(xcomm.OH(2, ref ind, ref srv, ref value, ref code));
                // The three-argument overload is logged with empty value and code, as the second
                // expected line shows.
                Assert.True(xcomm.OH(3, ref ind, ref srv));
                xcomm.DisabledServer = true;

                Assert.True(xcomm.DisabledServer);
                Assert.Equal(new[] { "XComm OH(2, 1, 1, 1, pippo)", "XComm OH(3, 1, 1, , )", "XComm DisabledServer = True" }, s.Lines);
            });
        }

        [Fact]
        public void ScriptedEventReachesTheHandlerWithItsValues()
        {
            StandIn.Run(s =>
            {
                s.Script("ReadCardB|1234|56789|3|2|31/12/2030|23:59|7|100|200|40000|5|1");
                AxDrive_Xcomm.AxXComm xcomm = OnAForm();
                AxDrive_Xcomm.__XComm_ReadCardBEvent card = null;
                xcomm.ReadCardB += (sender, e) => card = e;

                // The event is raised from the script rather than by this code, so the test waits
                // until the handler has stored its argument.
                s.WaitFor(() => card != null);

                // Types are part of the check: level, timeframes and srv must be short and the
                // rest int or string, so a boxed int where a short is expected fails.
                Assert.Equal(new object[] { 1234, 56789, 3, (short)2, "31/12/2030", "23:59", (short)7, 100, 200, 40000, 5, (short)1 },
                    new object[] { card.codeImp, card.numCard, card.cardError, card.level, card.dataScad, card.hourScad, card.timeframes, card.optValue1, card.optvalue2, card.v_Address, card.ind, card.srv });
            });
        }
    }
}
