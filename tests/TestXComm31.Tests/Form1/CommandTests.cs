/*
 * Clicks Form1's buttons and menu items in a session opened by Form1Session.Open and checks the
 * commands expected in s.Lines, or what ends up in List1. The extra strings passed to Open script
 * the control's replies, such as the IH state or the version numbers. Answering runs an action
 * while feeding it the given input text, and returns the messages the action displayed, as the
 * dimmer and LED tests assert. Text2, Text5, IndCass and the other text boxes supply the addresses
 * and values that appear inside the expected command lines.
 */
using System.Linq;
using System.Windows.Forms;
using Xunit;
using static TestXComm31.Tests.Form1Jobs.Form1Session;

namespace TestXComm31.Tests.Form1Jobs
{
    public class CommandTests
    {
        [Fact]
        public void XmlButtonsWriteAndReadTheKey()
        {
            StandIn.Run(s =>
            {
                // XML=done scripts the reply; one button writes XML_Value and the other reads with
                // *, and List1 ends up with the reply alone and as name = value.
                TestXComm31.Form1 form = Open(s, "XML=done");

                form.Command16.PerformClick();
                form.Command17.PerformClick();

                Assert.Contains(@"XComm XML(xml, C:\file.xml, , , NomeValue, XML_Value)", s.Lines);
                Assert.Contains(@"XComm XML(xml, C:\file.xml, , , NomeValue, *)", s.Lines);
                Assert.Equal(new object[] { "done", "NomeValue = done" }, form.List1.Items.Cast<object>());
            });
        }

        [Fact]
        public void DimmerMenuSendsScenesReadsAndSetsTheLevelInRange()
        {
            StandIn.Run(s =>
            {
                TestXComm31.Form1 form = Open(s);
                // Text2 supplies the address 5 that appears in every dimmer command.
                form.Text2.Text = "5";
                // Seeded so that the empty List1 asserted below shows a dimmer item cleared it.
                form.List1.Items.Add("old");

                // Two items send the scenes 1 and 0 and one requests ReadDimmer; the Contains
                // checks below do not pin their order.
                form.dimmerx[0].PerformClick();
                form.dimmerx[3].PerformClick();
                form.dimmerx[4].PerformClick();
                // 150 lies outside 0 to 100, so that click only warns; 40 is accepted with no
                // message and becomes the single WriteDimmer sent.
                var tooHigh = Answering(() => form.dimmerx[5].PerformClick(), "150");
                var inRange = Answering(() => form.dimmerx[5].PerformClick(), "40");

                Assert.Contains("XComm CommandScene(1, 5, 1, )", s.Lines);
                Assert.Contains("XComm CommandScene(0, 5, 1, )", s.Lines);
                Assert.Contains("XComm ReadDimmer(5, 1)", s.Lines);
                Assert.Empty(form.List1.Items);
                Assert.Equal(new[] { "ATTENZIONE: Inserire un numero tra 0% e 100%" }, tooHigh);
                Assert.Empty(inRange);
                // Filtering to WriteDimmer lines proves the rejected 150 was never sent.
                Assert.Equal(new[] { "XComm WriteDimmer(4, 40, 5, 1, )" }, s.Lines.Where(l => l.StartsWith("XComm WriteDimmer")));
            });
        }

        [Fact]
        public void MailMenuSendsTheMailAndTheNewSubject()
        {
            StandIn.Run(s =>
            {
                TestXComm31.Form1 form = Open(s);

                // The first item mails a fixed subject; the second sends the new subject with the
                // literal subject@@ as its first argument.
                form.Mail[0].PerformClick();
                form.Mail[1].PerformClick();

                Assert.Contains("XComm Send_E_Mail(info@mailserver.example, Test XComm++, 1, pippo)", s.Lines);
                Assert.Contains("XComm Send_E_Mail(subject@@, Nuovo Subject, 1, pippo)", s.Lines);
            });
        }

        [Fact]
        public void ReaderOutputsMenuSetsTheOutputs()
        {
            StandIn.Run(s =>
            {
                TestXComm31.Form1 form = Open(s);

                // The three items send 500, 65535 and 0 in that order, each with 4 as the second
                // argument; the filtered comparison checks the order as well.
                form.setRele[0].PerformClick();
                form.setRele[1].PerformClick();
                form.setRele[2].PerformClick();

                Assert.Equal(new[] { "XComm SetOutPrx(500, 4, 1, pippo)", "XComm SetOutPrx(65535, 4, 1, pippo)", "XComm SetOutPrx(0, 4, 1, pippo)" },
                    s.Lines.Where(l => l.StartsWith("XComm SetOutPrx")));
            });
        }

        [Fact]
        public void ReaderLedWarnsWithoutPasswordAndSendsThePasswordEntered()
        {
            StandIn.Run(s =>
            {
                TestXComm31.Form1 form = Open(s);
                form.Text2.Text = "5";

                // With no password set, LedOff warns but still sends SetLedPRX with an empty
                // password; once Passw stores the typed text, every later LED and flash command
                // carries it.
                var noPassword = Answering(() => form.LedOff.PerformClick());
                Answering(() => form.Passw.PerformClick(), "segreta");
                var withPassword = Answering(() => form.LedON.PerformClick());
                form.FlashSlow.PerformClick();
                form.FlashFast.PerformClick();

                Assert.Equal(new[] { "Inserire una password valita!" }, noPassword);
                Assert.Empty(withPassword);
                Assert.Equal(new[] { "XComm SetLedPRX(0, 0, 5, 1, )", "XComm SetLedPRX(1, 0, 5, 1, segreta)", "XComm SetLedPRX(5, 2, 5, 1, segreta)", "XComm SetLedPRX(6, 2, 5, 1, segreta)" },
                    s.Lines.Where(l => l.StartsWith("XComm SetLedPRX")));
            });
        }

        [Fact]
        public void TransactionMenuCountsReadsAndDeletesTheLog()
        {
            StandIn.Run(s =>
            {
                TestXComm31.Form1 form = Open(s);
                form.Text2.Text = "5";

                // All three transaction items target address 5 from Text2.
                form.NumTrans.PerformClick();
                form.ReadTrans.PerformClick();
                form.Deletetrans.PerformClick();

                Assert.Contains("XComm ReadNumTransAux(5, 1)", s.Lines);
                Assert.Contains("XComm ReadLogCard(5, 1)", s.Lines);
                Assert.Contains("XComm DeleteAllMemoryAux(5, 1, )", s.Lines);
            });
        }

        [Fact]
        public void VoiceMenuSpeaksTheMessageEntered()
        {
            StandIn.Run(s =>
            {
                TestXComm31.Form1 form = Open(s);

                // The text typed at each prompt is sent as the message, followed by 0.
                Answering(() => form.LocMessage.PerformClick(), "ciao");
                Answering(() => form.NetMessage.PerformClick(), "a tutti");

                Assert.Contains("XComm LocalVoice(ciao, 0)", s.Lines);
                Assert.Contains("XComm VoiceOnTheNet(a tutti, 0)", s.Lines);
            });
        }

        [Fact]
        public void VideoMenuShowsPhotoAndCapturesWithTheLimitsEntered()
        {
            StandIn.Run(s =>
            {
                TestXComm31.Form1 form = Open(s);

                // Both photo items pass Picture1's window handle as an integer and differ only in
                // the last argument, 1 or 0; FrameCapture and VideoCapture use fixed paths.
                form.Photo.PerformClick();
                form.PhotoWS.PerformClick();
                form.FrameCap.PerformClick();
                form.Capture_Renamed.PerformClick();
                // Limits typed at the prompts are sent unchanged: 15 as lower, 30 as upper.
                Answering(() => form.Lower.PerformClick(), "15");
                Answering(() => form.Upper.PerformClick(), "30");

                // The expected lines are built from the live handle, since a window handle differs
                // from run to run.
                string handle = My.MyProject.Forms.Photo1.Picture1.Handle.ToInt32().ToString();
                Assert.True(My.MyProject.Forms.Photo1.Visible);
                Assert.Contains(@"XComm MyVideo(" + handle + @", C:\Test Comando Photo da XComm, 1)", s.Lines);
                Assert.Contains(@"XComm MyVideo(" + handle + @", C:\Test Comando Photo da XComm, 0)", s.Lines);
                Assert.Contains(@"XComm FrameCapture(C:\Test Comando Frame da Obj XComm, 1)", s.Lines);
                Assert.Contains(@"XComm VideoCapture(10, C:\Test Video capture da Obj XComm, 1)", s.Lines);
                Assert.Contains("XComm SetLowerLimit(15, 1)", s.Lines);
                Assert.Contains("XComm SetUpperLimit(30, 1)", s.Lines);
            });
        }

        [Fact]
        public void DspMenuSendsBacklightBuzzerAndMessagesToTheDisplayAddress()
        {
            StandIn.Run(s =>
            {
                // With IH scripted as True, the setting item writes directly without enabling the
                // display configuration first, unlike the next test.
                TestXComm31.Form1 form = Open(s, "IH=True");
                // Text5 holds the display address 3 used by every DSP command.
                form.Text5.Text = "3";

                // BackLight items 0 and 2 send 0 and 2 with second arguments 2 and 30; Buzzer item
                // 1 sends 3 and 2.
                form.BackLight[0].PerformClick();
                form.BackLight[2].PerformClick();
                form.Buzzer[1].PerformClick();
                form.Righe4[0].PerformClick();
                form.Righe4[3].PerformClick();

                Assert.Contains("XComm WriteDSPBackLight(0, 2, 3, 1, )", s.Lines);
                Assert.Contains("XComm WriteDSPBackLight(2, 30, 3, 1, )", s.Lines);
                Assert.Contains("XComm WriteDSPBuzzer(3, 2, 3, 1, )", s.Lines);
                Assert.Contains("XComm DSPWriteMsg(  ***  XCOMM  ***, 1, 0, 0, 2, 1, 2, 3, 1, )", s.Lines);
                Assert.Contains("XComm WriteDSPSetting(\u001f\u0004, 3, 1, )", s.Lines);
                // No enabling command is expected because the scripted IH reply is True.
                Assert.DoesNotContain(s.Lines, l => l.StartsWith("XComm WriteEnabledCnfDSP"));
            });
        }

        [Fact]
        public void DspSettingEnablesTheConfigurationFirstWhenItIsOff()
        {
            StandIn.Run(s =>
            {
                // With IH scripted as False, the setting item is expected to query IH with 57,
                // enable the configuration, and only then write.
                TestXComm31.Form1 form = Open(s, "IH=False");
                form.Text5.Text = "3";

                form.Righe4[4].PerformClick();

                // SkipWhile starts at the IH query, so lines sent while opening the form are
                // ignored; Take(3) pins the order of the three commands.
                string[] sent = s.Lines.SkipWhile(l => l != "XComm IH(57, 3, 1)").ToArray();
                Assert.Equal(new[] { "XComm IH(57, 3, 1)", "XComm WriteEnabledCnfDSP(1, 3, 1, )", "XComm WriteDSPSetting(\u001f\0, 3, 1, )" }, sent.Take(3));
            });
        }

        [Fact]
        public void DspKeysAndRowsSendTheResetAndTheRowTyped()
        {
            StandIn.Run(s =>
            {
                TestXComm31.Form1 form = Open(s);
                form.Text5.Text = "3";
                form.Text_Renamed[2].Text = "ciao";

                // The label click and key presses are delivered through Forms.Open.Raise by
                // handler name; LblF index 1 resets key 2.
                Forms.Open.Raise(form.LblF[1], "OnClick", System.EventArgs.Empty);
                // A plain key must send nothing; only Return sends the row's text, so exactly one
                // DSPWriteMsg is expected, with row 3 for text box index 2.
                Forms.Open.Raise(form.Text_Renamed[2], "OnKeyDown", new KeyEventArgs(Keys.A));
                Forms.Open.Raise(form.Text_Renamed[2], "OnKeyDown", new KeyEventArgs(Keys.Return));

                Assert.Contains("XComm ResetButtonDSP(2, 3, 1, )", s.Lines);
                Assert.Equal(new[] { "XComm DSPWriteMsg(ciao, 3, 0, 0, 0, 0, 0, 3, 1, )" }, s.Lines.Where(l => l.StartsWith("XComm DSPWriteMsg")));
            });
        }

        [Fact]
        public void ResetButtonsResetTheInputs()
        {
            StandIn.Run(s =>
            {
                TestXComm31.Form1 form = Open(s);
                form.Text2.Text = "5";
                form.NumInput.Text = "3";
                form.master.Text = "2";
                form.slave.Text = "4";

                // The two reset buttons target address 5 and input 3; Command18 is clicked twice
                // so the sendslave check state is sent as True and then False, with master 2 and
                // slave 4.
                form.Command5.PerformClick();
                form.Command6.PerformClick();
                form.sendslave.Checked = true;
                form.Command18.PerformClick();
                form.sendslave.Checked = false;
                form.Command18.PerformClick();

                Assert.Contains("XComm ResetInput(5, 1, )", s.Lines);
                Assert.Contains("XComm ResetOneInput(3, 5, 1, )", s.Lines);
                Assert.Contains("XComm ResetOneInputIO(3, 2, 4, True, 5, 1, )", s.Lines);
                Assert.Contains("XComm ResetOneInputIO(3, 2, 4, False, 5, 1, )", s.Lines);
            });
        }

        [Fact]
        public void LogMenuArchivesTheTrimmedEntryAndReadsTheSafeLog()
        {
            StandIn.Run(s =>
            {
                TestXComm31.Form1 form = Open(s);
                // IndCass supplies 7, the number sent in ReadLogCassaforte.
                form.IndCass.Text = "7";

                // Spaces around the typed entry are trimmed before Send_Log, as the expected line
                // shows.
                Answering(() => form.ArchivioLog.PerformClick(), "  porta aperta  ");
                form.ReadLog.PerformClick();

                Assert.Contains("XComm Send_Log(porta aperta)", s.Lines);
                Assert.Contains("XComm ReadLogCassaforte(0, 7, 1, )", s.Lines);
            });
        }

        [Fact]
        public void CardButtonsEnableDisableAndReadTheCards()
        {
            StandIn.Run(s =>
            {
                TestXComm31.Form1 form = Open(s);
                // Text1 holds the card number and Text2 the address; the two Enabled_Card lines
                // differ only in the 1 or 0 after the card number.
                form.Text1.Text = "1234";
                form.Text2.Text = "5";

                form.Command1.PerformClick();
                form.Command2.PerformClick();
                form.Command3.PerformClick();

                Assert.Contains("XComm Enabled_Card(1234, 1, 5, 1, , 0)", s.Lines);
                Assert.Contains("XComm Enabled_Card(1234, 0, 5, 1, , 0)", s.Lines);
                Assert.Contains("XComm ReadCard(5, 1, )", s.Lines);
            });
        }

        [Fact]
        public void SmsAndNetworkMenusSendToTheNumberAndHostEntered()
        {
            StandIn.Run(s =>
            {
                TestXComm31.Form1 form = Open(s);
                // Text3 and Text4 give the socket host and port, while the SMS number and the data
                // come from the prompts; SetR9 index 2 puts 2 into the SMS text.
                form.Text3.Text = "localhost";
                form.Text4.Text = "5000";

                Answering(() => form.SetR9[2].PerformClick(), "3331234567");
                Answering(() => form.TXData.PerformClick(), "dati");

                Assert.Contains("XComm Send_SMS(3331234567, SET R9=2, 1, )", s.Lines);
                Assert.Contains("XComm WriteSocket(localhost, 5000, dati, 1)", s.Lines);
            });
        }

        [Fact]
        public void InfoButtonsListVersionServersAndPlcs()
        {
            StandIn.Run(s =>
            {
                // The three scripted replies feed the three info buttons, which list them in click
                // order with their labels.
                TestXComm31.Form1 form = Open(s, "ObjVersion=3.1.0", "MaxSrv=2", "MaxPlc=4");

                form.Command8.PerformClick();
                form.Command12.PerformClick();
                form.Command13.PerformClick();

                Assert.Equal(new object[] { "Versione XComm 3.1.0", "Server n. 2", "PLC n. 4" }, form.List1.Items.Cast<object>());
            });
        }
    }
}
