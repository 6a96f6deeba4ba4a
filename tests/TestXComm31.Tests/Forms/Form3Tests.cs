/*
 * Opens Form3 through Form1's Command7 and checks what it sends on activation, on the write button
 * and on clearing its message list. Activated and MouseDown have no Perform method, so Open.Raise
 * calls OnActivated and OnMouseDown directly.
 */
using System;
using System.Linq;
using System.Windows.Forms;
using Xunit;

namespace TestXComm31.Tests.Forms
{
    public class Form3Tests
    {
        private static Form3 OpenForm3() => Open.From(f => f.Command7, () => My.MyProject.Forms.Form3);

        [Fact]
        public void ActivationRefreshesTheDeskReader()
        {
            StandIn.Run(s =>
            {
                // brought to the front: Mono under Xvfb, with no window manager, raises no Activated
                Open.Raise(OpenForm3(), "OnActivated", EventArgs.Empty);

                // ReadCard is awaited because it may only arrive on a later tick, while
                // SysCnf(RefreshRecorder) is expected to be printed already by then.
                s.WaitFor(() => s.Lines.Contains("XComm ReadCard(1, 1, )"));

                Assert.Contains("XComm SysCnf(RefreshRecorder)", s.Lines);
            });
        }

        [Fact]
        public void WriteCardSendsTheTypedCardWithTheTickedFlags()
        {
            StandIn.Run(s =>
            {
                Form3 form = OpenForm3();
                form.Codeimp.Text = "123";
                form.NumCard.Text = "456";
                form.Level.Text = "2";
                form.DataScad.Text = "31/12/30";
                form.OraScad.Text = "23:59";
                form.Fasce.Text = "3";
                // Flags 5 and 7 ticked with 6 cleared are expected to appear as 101, the fourth
                // WriteCard argument.
                form.ChkRdFlag[5].Checked = true;
                form.ChkRdFlag[6].Checked = false;
                form.ChkRdFlag[7].Checked = true;

                // WriteCard is sent on Command2's mouse-down, which is why the handler is raised
                // and the button is not clicked.
                Open.Raise(form.Command2, "OnMouseDown", new MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0));

                Assert.Equal("XComm WriteCard(123, 456, 2, 101, 31/12/30, 23:59, 3, 0, 0)", s.Lines.Single(l => l.StartsWith("XComm WriteCard")));
            });
        }

        [Fact]
        public void ClearEmptiesTheMessages()
        {
            StandIn.Run(s =>
            {
                Form3 form = OpenForm3();
                form.XMESSAGE.Items.Add("card 456");

                form.Command3.PerformClick();

                Assert.Empty(form.XMESSAGE.Items);
            });
        }
    }
}
