/*
 * Scripts events from the control, one pipe-separated line each with the event name first, and
 * checks how Form1's handlers react. Most tests check the text added to List1; others check a mail
 * reply, display rows and key colours, the flags on Form4 and the Player window. ShowsInList1
 * opens the form with a whole script, waits until List1 holds at least as many items as expected,
 * then compares every item in order, so an extra, missing or reordered line fails. Some events add
 * two items or an end-of-log total, so expected lists need not match the scripts one to one.
 */
using System.Drawing;
using System.Linq;
using Xunit;
using static TestXComm31.Tests.Form1Jobs.Form1Session;

namespace TestXComm31.Tests.Form1Jobs
{
    public class EventTests
    {
        /// <summary>
        /// WaitFor gets the larger limit 10000 because many events must be handled; the wait only
        /// needs enough items, while the exact comparison after it catches surplus ones.
        /// </summary>
        private static void ShowsInList1(string[] script, string[] lines)
        {
            StandIn.Run(s =>
            {
                TestXComm31.Form1 form = Open(s, script);

                s.WaitFor(() => form.List1.Items.Count >= lines.Length, 10000);

                Assert.Equal(lines, form.List1.Items.Cast<object>().Select(i => i.ToString()));
            });
        }

        [Fact]
        public void ReaderPocketAlarmAndLogEventsShowInList1()
        {
            // Worked cases from the expected text: ReadCardA adds a connection line reading 312 as
            // master 3 and reader 12, then the pass, then a password error for 9; ReadCardB with
            // 128 adds Carta Scaduta; InCardA reads 123 as master 1 node 23; IRcode shows 10, 11,
            // 12, 13 as the hex digits ABCD; an end flag of True on a log event adds the total
            // read instead of an entry; VideoMotionAlarm shows its first field as the IP host.
            ShowsInList1(new[]
            {
                "ReadCardA|1|1234|9|2|31/12/2030|23:59|7|312|0|5|1|1",
                "ReadCardB|1|77|128|2|01/01/2031|08:00|7|0|0|6|1|1",
                "InCardA|1|55|2|31/12/2030|12:00|7|123|0|8|1|1",
                "OutCardA|1|55|2|31/12/2030|12:00|7|0|0|8|1|1",
                "Intrusion|True|4|1|1",
                "Intrusion|False|4|1|1",
                "SOSalarm|True|9|1|1",
                "IRcode|1|10|11|12|13|2|1",
                "ReadCardTV|98765|1|1",
                "RemovedCardTV|1|1",
                "HPReadLogCard|1|2|4321|7|0|10:00|01/02/2030|False|3|1|1",
                "HPReadLogCard|1|2|0|0|0|-|-|True|3|1|1",
                "ReadNumTransitions|12|5|1",
                "ReadLogCard|1234|0|10:00|01/01/2020|False|5|1|1",
                "ReadLogCard|0|0|-|-|True|5|1|1",
                "DeletedAllTransitions|5|1",
                "VideoMotionAlarm|cam-host|cam1|1",
                "ResetButtonDSP|3|1|1",
            }, new[]
            {
                "Indirizzo Lettore 12 Connesso al Master 3",
                "Lettore < A > Passaggio Carta n. 1234  Locale n. 5  Scadenza Card 31/12/2030 - Ore 23:59",
                "Errore Password",
                "Lettore < B > Passaggio Carta n. 77  Locale n. 6  Scadenza Card 01/01/2031/08:00",
                "Carta Scaduta",
                "Tasca - Inserimento Carta n. 55  Locale n. 8  Scadenza Card 31/12/2030 - Ore 12:00  Master 1 Nodo 23",
                "Tasca - Estrazione Carta n. 55  Locale n. 8  Scadenza Card 31/12/2030 - Ore 12:00",
                "Scatto Intrusione locale 4",
                "Intrusione locale 4 Allarme Tacitato",
                "Alarm SOS Active 9",
                "Infrared Type 1 Addr.  2 Code &HABCD Code Dec. 10  11  12  13",
                "Card NetTV n.98765",
                "Card NetTV Rimossa",
                "HomePLC 3 Master n.1 Node n.2 Reader  Card n. 4321  10:00  01/02/2030  Data  -> 7",
                "Fine Log Storico, Totale log letti n. 1",
                "Locale n. 5  Transazioni presenti n. 12",
                "Ext.Reader A  Card n. 1234  10:00  01/01/2020  Input  -> 000   Carta Valida",
                "Fine Log Storico, Totale log letti n. 1",
                "Log cancellati su CPU n. 5",
                "Video Motion Alarm   Nome Host  = cam1  IP Host  = cam-host - Srv = 1",
                "Reset Tasto effettuato su DSP n. 3",
            });
        }

        [Fact]
        public void TheOtherDriverEventsShowInList1()
        {
            // XCommRX lists both codes. ReadCard and ReadLogCassaforte with the end flag True add
            // a total of 1, counting the one entry before them. ReadAIRQuality shows its two flags
            // as alarm and sensor fault, and ReadDimmer shows 4 as the register and 5 as the
            // location.
            ShowsInList1(new[]
            {
                "XCommRX|hello|7|8",
                "SubWatchdogHotel|abc|4|1|1",
                "Watchdog|True|abc|4|1|1",
                "Autocut|False|xyz|4|1|1",
                "ReadBarCode|8001234|1|4|1",
                "ReadCard|111|1|4|False",
                "ReadCard|0|1|4|True",
                "CardReadError|1|4|1|1",
                "CardPasswordError|2|4|1|1",
                "CardCodeIError|1|999|4|1|1",
                "CardInserted|55|3|0|0|01/01/2030|10:00",
                "CardDelayed|56|1|4",
                "RemoteCardDelayed|57|1|4|host2",
                "CardStored|58|1|1|4",
                "CardDeleted|59|1|1|4",
                "MemoryStored|60|1|4",
                "MemoryDeleted|61|1|4",
                "ReadPassword|1234",
                "ReadSMS|333|ciao",
                "SMSCommandLevel2|333|ON",
                "SMSCommandLevel3|333|OFF",
                "ReadSocket|host3|5000|pong",
                "ReadAIRQuality|80|True|False|4|1|1",
                "FireEvent|2|fumo|1|1",
                "AdditionalData|3|a|b|c|d|e",
                "ReadCardRecorder|1|62|2|31/12/2030|23:59",
                "ReadLogCassaforte|1|01|Cassaforte aperta|10:00|01/01/2030|False|7|1|1",
                "ReadLogCassaforte|0|-|-|-|-|True|7|1|1",
                "ReadDimmer|4|80|1|5|1",
            }, new[]
            {
                "XCommRX hello  Code 7  XSCode 8",
                "Sub Watchdog Hotel locale n. 4  Dati abc",
                "Watchdog locale n. 4  Stato True  Dati abc",
                "Autocut locale n. 4  Stato False  Dati xyz",
                "Codice a barre 8001234  Locale n. 4",
                "Carta n. 111  Locale n. 4",
                "Fine lettura carte, Totale carte lette n. 1",
                "Errore lettura carta - Lettore 1  Locale n. 4",
                "Errore Password carta - Lettore 2  Locale n. 4",
                "Errore Codice Impianto 999 - Lettore 1  Locale n. 4",
                "Carta inserita n. 55  Livello 3  01/01/2030  10:00",
                "Carta ritardata n. 56  Locale n. 4",
                "Carta remota ritardata n. 57  Locale n. 4  IP host2",
                "Carta memorizzata n. 58  Tipo 1  Locale n. 4",
                "Carta cancellata n. 59  Tipo 1  Locale n. 4",
                "Memoria scritta carta n. 60  Locale n. 4",
                "Memoria cancellata carta n. 61  Locale n. 4",
                "Password letta 1234",
                "SMS Ricevuto da 333  ciao",
                "Comando SMS livello 2 da 333  ON",
                "Comando SMS livello 3 da 333  OFF",
                "Socket da host3 porta 5000  pong",
                "Qualita' Aria locale n. 4  Valore 80  Allarme True  Guasto Sensore False",
                "Allarme Incendio codice 2  fumo",
                "Dati aggiuntivi codice 3  a b c d e",
                "Lettore da tavolo - Carta n. 62  Livello 2  Scadenza Card 31/12/2030 - Ore 23:59",
                "Cassaforte 7  Log 01 Cassaforte aperta  10:00  01/01/2030",
                "Fine Log Cassaforte, Totale log letti n. 1",
                "Dimmer locale n. 5  Registro 4  Valore 80",
            });
        }

        [Fact]
        public void ReceivedMailIsListedAndAnswered()
        {
            StandIn.Run(s =>
            {
                // A received mail is listed with a line break between heading and body and also
                // triggers an automatic reply through Send_E_Mail.
                TestXComm31.Form1 form = Open(s, "MailMessage|ciao");

                s.WaitFor(() => form.List1.Items.Count > 0);

                Assert.Equal("Messaggio Ricevuto per E-Mail\r\nciao", form.List1.Items[0]);
                Assert.Contains("XComm Send_E_Mail(info@mailserver.example, Auto-Respose XC Mail, 1, pippo)", s.Lines);
            });
        }

        [Fact]
        public void DisplayEventsFillTheRowsAndColourTheKeysOfTheDisplayInText5()
        {
            StandIn.Run(s =>
            {
                // DisplayRead for row 2 fills Text_Renamed index 1; of the two DSPSwitchStatus
                // events only the one for display 3, matching Text5, should colour the keys, True
                // as lime and False as white, while the one for display 8 is ignored.
                TestXComm31.Form1 form = Open(s, "DisplayRead|2|RIGA DUE|3|1|1", "DSPSwitchStatus|True|True|True|True|x|9|8|1", "DSPSwitchStatus|True|False|True|False|x|9|3|1");
                form.Text5.Text = "3";

                s.WaitFor(() => form.LblF[0].BackColor == Color.Lime);

                Assert.Equal("RIGA DUE", form.Text_Renamed[1].Text);
                Assert.Equal(new[] { Color.Lime, Color.White, Color.Lime, Color.White }, Enumerable.Range(0, 4).Select(i => form.LblF[(short)i].BackColor));
            });
        }

        [Fact]
        public void AuxStatusOfTheAddressInText2ColoursTheFlagsOfForm4()
        {
            StandIn.Run(s =>
            {
                // 'A' is 65: flags 0 and 6 on
                TestXComm31.Form1 form = Open(s, "StatusAux|A|5|1|1");
                // Text2 must name address 5, the address in the scripted StatusAux event, for the
                // flags to change.
                form.Text2.Text = "5";
                TestXComm31.Form4 flags = My.MyProject.Forms.Form4;

                // Compared by ARGB because Color equality also compares names, so a colour built
                // from a value would not equal the named Color.Lime.
                s.WaitFor(() => flags.lblFlag1[0].BackColor.ToArgb() == Color.Lime.ToArgb());

                Assert.Equal(new[] { true, false, false, false, false, false, true },
                    Enumerable.Range(0, 7).Select(i => flags.lblFlag1[(short)i].BackColor.ToArgb() == Color.Lime.ToArgb()));
                // Flag 1 must be actively set to white, not merely left unchanged.
                Assert.Equal(Color.White.ToArgb(), flags.lblFlag1[1].BackColor.ToArgb());
            });
        }

        [Fact]
        public void PlayerMessagesOfTheCheckedPlayerUpdatePlayer()
        {
            StandIn.Run(s =>
            {
                // LEDs 1,4,2,3,0 = 1,0,1,0,0; max B4 (180 s); position 3C; volume 0A; balance 05; elapsed 4B (75 s); labels 1 and 2; title
                TestXComm31.Form1 form = Open(s, "PlayerMsg|1|0|Altro|1", "PlayerMsg|900|0|Pronto|1", "PlayerMsg|900|100|1010000B4003C0A05004B000100020000Titolo|1");
                // Command15 is clicked to reach the Player window; the label is expected to show
                // player 900, so the earlier message from player 1 is not the one displayed.
                form.Command15.PerformClick();
                TestXComm31.Player player = My.MyProject.Forms.Player;

                // The title is the last field parsed from the long message, so waiting for it
                // means the whole message has been applied.
                s.WaitFor(() => player.LabelInfo.Text == "Titolo");

                Assert.Equal("Player n.900 - Pronto", player.LabPlayer.Text);
                // 75 s and 180 s appear as 01:15 and 03:00, and the slider maximum is one more
                // than 180.
                Assert.Equal("01:15 - 03:00", player.TrackTime.Text);
                Assert.Equal(181, player.Slider.Max);
                // Led indices follow the order in the comment above the script, with 0 left out.
                Assert.Equal(new[] { true, false, true, false }, new short[] { 1, 4, 2, 3 }.Select(i => player.Led[i].Visible));
                Assert.Equal("2", player.Label3[4].Text);
            });
        }
    }
}
