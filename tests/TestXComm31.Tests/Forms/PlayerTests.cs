/*
 * Opens Player through Form1's Command15 and checks the MultimediaPlayer calls it prints for
 * choosing a player, the media buttons, the rate, track and sliders, the PLC demo and an equalizer
 * message. Calls made before an Option1 entry is picked carry 900, and picking Option1[n] makes
 * later calls carry n. Loading the form prints three MultimediaPlayer calls, so tests that only
 * care about later calls skip them with Skip(3).
 */
using System;
using System.Linq;
using System.Windows.Forms;
using Xunit;

namespace TestXComm31.Tests.Forms
{
    public class PlayerTests
    {
        private static Player OpenPlayer() => Open.From(f => f.Command15, () => My.MyProject.Forms.Player);

        [Fact]
        public void LoadAsksTheCheckedPlayerAndPickingAnotherAsksIt()
        {
            StandIn.Run(s =>
            {
                Player form = OpenPlayer();

                // Picking Option1[2] should ask that player's volume, so GET_VOL moves from 900 to
                // 2.
                form.Option1[2].Checked = true;

                Assert.Equal(new[]
                {
                    "XComm IntSyswin(3, boot.dat, Root, Sys, *)",
                    "XComm MultimediaPlayer(GET_VOL, 900, 1, )",
                    "XComm MultimediaPlayer(GET_AUTO_REPLY, 900, 1, )",
                    "XComm MultimediaPlayer(READ_EQ, 900, 1, )",
                    "XComm MultimediaPlayer(GET_VOL, 2, 1, )",
                }, s.Lines.Where(l => l.StartsWith("XComm IntSyswin") || l.StartsWith("XComm MultimediaPlayer")));
            });
        }

        [Fact]
        public void MediaButtonsSendTheirCommandToThePickedPlayer()
        {
            StandIn.Run(s =>
            {
                Player form = OpenPlayer();
                // The spaces around the path are expected to be trimmed in the OPEN argument.
                form.Text1.Text = " Z:\\Track02.cda ";
                form.Option1[3].Checked = true;
                // start leaves out the lines printed so far, and GET_VOL is filtered out because
                // picking an option also sends it.
                int start = s.Lines.Length;

                // Command2 sends PLAY and Command11 sends OPEN to player 3; the expected list has
                // no line for Command1, and Command12 sends TIME_TRACK once Option1[5] is picked.
                form.Command2.PerformClick();
                form.Command11.PerformClick();
                form.Command1.PerformClick();
                form.Option1[5].Checked = true;
                form.Command11.PerformClick();
                form.Command12.PerformClick();

                Assert.Equal(new[]
                {
                    "XComm MultimediaPlayer(PLAY, 3, 1, )",
                    "XComm MultimediaPlayer(OPEN, 3, 1, Z:\\Track02.cda)",
                    "XComm MultimediaPlayer(OPEN, 5, 1, Z:\\Track02.cda)",
                    "XComm MultimediaPlayer(TIME_TRACK, 5, 1, )",
                }, s.Lines.Skip(start).Where(l => l.StartsWith("XComm MultimediaPlayer(") && !l.Contains("GET_VOL")));
            });
        }

        [Fact]
        public void SetRateSendsTheTypedRate()
        {
            StandIn.Run(s =>
            {
                Player form = OpenPlayer();
                form.RateValue.Text = "150";

                form.Command7.PerformClick();

                Assert.Contains("XComm MultimediaPlayer(RATE, 900, 1, 150)", s.Lines);
                // The rate box is expected to keep 150 after the rate is sent.
                Assert.Equal("150", form.RateValue.Text);
            });
        }

        [Fact]
        public void TrackAutoRepeatAndSlidersSendWhatIsPicked()
        {
            StandIn.Run(s =>
            {
                Player form = OpenPlayer();
                form.List1.Items.Add("7 Second song");
                form.SliderBal.Value = 200;
                form.SliderVol.Value = 64;
                form.Slider.Value = 30;
                // Band n is set to 16·n, so bands 0 to 10 hold 0 to 160, which SET_EQ prints as
                // two hex digits each, from 00 up to A0.
                for (short band = 0; band <= 10; band++)
                {
                    form.Slider1[band].Value = band * 16;
                }

                // Selecting "7 Second song" is expected to send SET_TRACK 07:00:00:00, taking the
                // leading number as two digits.
                form.List1.SelectedIndex = 0;
                form.Check1.CheckState = CheckState.Checked;
                // The sliders have no Perform method for scrolling, so OnScroll, OnMouseUp and
                // OnClick are raised directly and each is expected to send the slider's value.
                Open.Raise(form.SliderBal, "OnScroll", EventArgs.Empty);
                Assert.Equal("BALANCE: 57% RIGHT", form.LabelInfo.Text);
                Open.Raise(form.SliderVol, "OnScroll", EventArgs.Empty);
                Assert.Equal("VOLUME: 64", form.LabelInfo.Text);
                Open.Raise(form.Slider, "OnMouseUp", new MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0));
                // Clicking one band, here band 3, is expected to send all eleven band values in a
                // single SET_EQ.
                Open.Raise(form.Slider1[3], "OnClick", EventArgs.Empty);

                Assert.Equal(new[]
                {
                    "XComm MultimediaPlayer(SET_TRACK, 900, 1, 07:00:00:00)",
                    "XComm MultimediaPlayer(AUTO_REPLY, 900, 1, 1)",
                    "XComm MultimediaPlayer(SET_BAL, 900, 1, 200)",
                    "XComm MultimediaPlayer(SET_SG_POS, 900, 1, 30)",
                    "XComm MultimediaPlayer(SET_EQ, 900, 1, 00102030405060708090A0)",
                }, s.Lines.Where(l => l.StartsWith("XComm MultimediaPlayer(")).Skip(3));
            });
        }

        [Fact]
        public void PlcDemoDrivesThePlayerFromThePlcOutputs()
        {
            StandIn.Run(s =>
            {
                s.Script("PLC_OUT=True");
                Player form = OpenPlayer();

                // With PLC_OUT answering True, Check2 should drive PLAY, STOP, PREV_TRACK and
                // NEXT_TRACK in order; waiting for NEXT_TRACK means all four were sent.
                form.Check2.Checked = true;
                s.WaitFor(() => s.Lines.Contains("XComm MultimediaPlayer(NEXT_TRACK, 900, 1, )"));

                // Splitting on '(' and ',' leaves the command name at index 1.
                Assert.Equal(new[] { "PLAY", "STOP", "PREV_TRACK", "NEXT_TRACK" },
                    s.Lines.Where(l => l.StartsWith("XComm MultimediaPlayer(")).Skip(3).Take(4).Select(l => l.Split('(', ',')[1]));
            });
        }

        [Fact]
        public void EqualizerMessageMovesTheElevenBandSliders()
        {
            StandIn.Run(s =>
            {
                // The hex bytes 00 to 0A should set band i to i; waiting for band 10 to reach 10
                // means the last byte was applied.
                s.Script("PlayerMsg|900|101|000102030405060708090A|1");
                Player form = OpenPlayer();

                s.WaitFor(() => form.Slider1[10].Value == 10);

                Assert.Equal(Enumerable.Range(0, 11), Enumerable.Range(0, 11).Select(i => form.Slider1[(short)i].Value));
            });
        }
    }
}
