using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using System.Threading;
using System.Windows.Forms;
using TestXComm31.Tests;
using Xunit;
using static XC_Class.XCommNet;

namespace XC_Class.Tests.Decoder
{
    public class XCommRXTests
    {
        // A Form holding an XCommNet whose XComm stand-in plays the script lines, pumped until
        // done(), under a culture whose decimal mark is ','.
        private static void Run(System.Action<XCommNet> wire, System.Func<bool> done, params string[] lines) => StandIn.Run(s =>
        {
            // The culture is restored in finally because StandIn runs every test on one shared
            // thread, so a leftover it-IT would reach later tests.
            CultureInfo culture = Thread.CurrentThread.CurrentCulture;
            Thread.CurrentThread.CurrentCulture = new CultureInfo("it-IT");
            try
            {
                s.Script(lines);
                var net = new XCommNet();
                // Handlers are attached before the control joins a shown form, because scripted
                // events only start once the control has its handle and its sink is connected.
                wire(net);
                var form = new Form();
                form.Controls.Add(net);
                form.Show();
                s.WaitFor(done);
            }
            finally
            {
                Thread.CurrentThread.CurrentCulture = culture;
            }
        });

        // The events WindowsApplication1 handles.
        [Fact]
        public void ProgramEventsCarryTheirFields()
        {
            // got keeps raise order, so the eight script lines are expected to give eight events
            // in script order.
            var got = new List<System.EventArgs>();
            Run(n =>
            {
                n.HPReadLogCard += (s, e) => got.Add(e);
                n.ReadLogCard += (s, e) => got.Add(e);
                n.StatusTermoreg += (s, e) => got.Add(e);
                n.StatusTermoregB += (s, e) => got.Add(e);
                n.StatusTermoregHP += (s, e) => got.Add(e);
                n.ReadCard += (s, e) => got.Add(e);
                n.InCard += (s, e) => got.Add(e);
                n.OutCard += (s, e) => got.Add(e);
                n.XMESSAGE += (s, e) => got.Add(e);
            }, () => got.Count >= 8,
                "XCommRX|HPReadLogCard;1;30;12345;77;134;10:30;01/02/2024;False;3;1|0|2|0",
                "XCommRX|ReadLogCard;4242;35;08:15;;True;5;2|0|1|0",
                "XCommRX|StatusTermoreg;21.5;20;21;16;5;30;10;4;0;2;1;3;1|0|1|0",
                "XCommRX|StatusTermoregB;-3.25;20;21;16;5;30;10;0;0;2;1;3;1|0|1|0",
                "XCommRX|StatusTermoregHP;1;30;22.75;20;21;16;5;30;10;6;0;2;1;3;1|0|1|0",
                "XCommRX|ReadCard;2;987654;3;31/12/2025 23:59;1234;01/02/2024 10:30;1;4;1|0|1|0",
                "XCommRX|InCard;1;30;1234;555;2;31/12/2025;23:59;7;0;-1;3;1|0|1|0",
                "XCommRX|OutCard;1;31;1234;556;2;;;7;0;0;3;1|0|1|0");
            Assert.Equal(8, got.Count);

            // HPReadLogCard fields map in order from Master 1 to Ind 1, False reads as false, and
            // Srv 2 comes from the middle number in |0|2|0.
            var hp = Assert.IsType<HPReadLogCardEventArgs>(got[0]);
            Assert.Equal(new object[] { (short)1, (short)30, 12345, 77, 134, "10:30", "01/02/2024", false, (short)3, (short)1, (short)2 },
                new object[] { hp.Master, hp.Slave, hp.Card, hp.data, hp.Status, hp.xHour, hp.XDate, hp.EndCard, hp.V_Address, hp.Ind, hp.Srv });
            var log = Assert.IsType<ReadLogCardEventArgs>(got[1]);
            // The empty field between two ';' gives xDate an empty string, and True reads as true.
            Assert.Equal(new object[] { 4242, 35, "08:15", "", true, (short)5, (short)2, (short)1 },
                new object[] { log.Card, log.Status, log.xHour, log.xDate, log.EndCard, log.V_Address, log.Ind, log.Srv });
            var t = Assert.IsType<StatusTermoregEventArgs>(got[2]);
            // Under it-IT, where ',' is the decimal mark, 21.5 is still expected as 21.5f, so
            // decimals in messages are read with '.'.
            Assert.Equal(new object[] { 21.5f, (short)20, (short)21, (short)16, (short)5, (short)30, (short)10, (short)4, (short)0, (short)2, (short)1, (short)3, (short)1, (short)1 },
                new object[] { t.TempActual, t.LocalSet, t.WithClient, t.WithoutClient, t.AntiFreeze, t.TempMax, t.TempMin, t.FanFunction, t.Flag, t.SpeedFan, t.Output, t.V_Address, t.Ind, t.Srv });
            Assert.Equal(-3.25f, Assert.IsType<StatusTermoregBEventArgs>(got[3]).TempActual);
            var thp = Assert.IsType<StatusTermoregHPEventArgs>(got[4]);
            Assert.Equal(new object[] { (short)1, (short)30, 22.75f, (short)6, (short)3 },
                new object[] { thp.MasterIO, thp.SlaveIO, thp.TempActual, thp.FanFunction, thp.V_Address });
            var rc = Assert.IsType<ReadCardEventArgs>(got[5]);
            // Date and time joined by a space, as in 31/12/2025 23:59, stay one string field.
            Assert.Equal(new object[] { (short)2, 987654, (short)3, "31/12/2025 23:59", 1234, "01/02/2024 10:30", (short)1, (short)4, (short)1, (short)1 },
                new object[] { rc.Reader, rc.Card, rc.Level, rc.ClockExpir, rc.CodeI, rc.ClockPassage, rc.Band, rc.V_Address, rc.Ind, rc.Srv });
            var ic = Assert.IsType<InCardEventArgs>(got[6]);
            // The fields 0 and -1 are expected as the ints OptValue1 and Optvalue2, the negative
            // value included.
            Assert.Equal(new object[] { (short)1, (short)30, 1234, 555, (short)2, "31/12/2025", "23:59", (short)7, 0, -1, (short)3, (short)1, (short)1 },
                new object[] { ic.MasterIO, ic.SlaveIO, ic.CodeImp, ic.NumCard, ic.Level, ic.DataScad, ic.HourScad, ic.Timeframes, ic.OptValue1, ic.Optvalue2, ic.V_Address, ic.Ind, ic.Srv });
            var oc = Assert.IsType<OutCardEventArgs>(got[7]);
            // OutCard's two empty fields become empty DataScad and HourScad strings.
            Assert.Equal(new object[] { (short)31, 556, "", "" }, new object[] { oc.SlaveIO, oc.NumCard, oc.DataScad, oc.HourScad });
        }

        // Unknown name, a missing field, a field too many, a value that does not parse.
        [Fact]
        public void UndecodableMessageRaisesXMESSAGE()
        {
            // ReadCard, InCard and StatusTermoreg handlers are attached too, so a line decoded as
            // one of those would fail the XMESSAGE type check below.
            var got = new List<System.EventArgs>();
            Run(n =>
            {
                n.XMESSAGE += (s, e) => got.Add(e);
                n.ReadCard += (s, e) => got.Add(e);
                n.InCard += (s, e) => got.Add(e);
                n.StatusTermoreg += (s, e) => got.Add(e);
            }, () => got.Count >= 4,
                "XCommRX|Temperatura 21|7|2|9",
                "XCommRX|ReadCard;2;987654;3;31/12/2025;1234;01/02/2024;1;4|0|1|0",
                "XCommRX|InCard;1;30;1234;555;2;31/12/2025;23:59;7;0;-1;3;1;9|0|1|0",
                "XCommRX|StatusTermoreg;n/a;20;21;16;5;30;10;4;0;2;1;3;1|0|1|0");
            var x = got.Select(e => Assert.IsType<XMESSAGEEventArgs>(e)).ToList();
            Assert.Equal(new[] { "Temperatura 21", "ReadCard;2;987654;3;31/12/2025;1234;01/02/2024;1;4", "InCard;1;30;1234;555;2;31/12/2025;23:59;7;0;-1;3;1;9", "StatusTermoreg;n/a;20;21;16;5;30;10;4;0;2;1;3;1" },
                x.Select(e => e.Msg));
            // "Temperatura 21" has no fields for V_Address and Ind, so both stay 0, while Code 7,
            // Srv 2 and XSCode 9 come from |7|2|9.
            Assert.Equal(new object[] { 7, 9, (short)0, (short)0, (short)2 }, new object[] { x[0].Code, x[0].XSCode, x[0].V_Address, x[0].Ind, x[0].Srv });
        }

        // The fields that don't come one by one from msg: no EventArgs, a long[] of the rest,
        // Log from LogCode, Code and XSCode from XCommRX.
        [Fact]
        public void FieldsOutsideTheListAreFilled()
        {
            // got mixes a "fault" string for the parameterless XServerFault with EventArgs
            // objects, so the checks below index it by position.
            var got = new List<object>();
            Run(n =>
            {
                n.XServerFault += () => got.Add("fault");
                n.HPStatus += (s, e) => got.Add(e);
                n.ReadLogCassaforte += (s, e) => got.Add(e);
                n.XMESSAGE += (s, e) => got.Add(e);
            }, () => got.Count >= 5,
                "XCommRX|XServerFault|0|1|0",
                "XCommRX|HPStatus;1;0;4294967296|0|1|0",
                "XCommRX|ReadLogCassaforte;05;10:00;01/02/2024;False;3;1|77|1|0",
                "XCommRX|ReadLogCassaforte;20;10:00;01/02/2024;False;3;1|77|1|0",
                "XCommRX|XMESSAGE;Server pronto;3;1|12|1|34");
            Assert.Equal("fault", got[0]);
            // 4294967296 is 2^32, beyond int, so Data has to be a long array to hold it.
            Assert.Equal(new long[] { 1, 0, 4294967296 }, Assert.IsType<HPStatusEventArgs>(got[1]).Data);
            var c = Assert.IsType<ReadLogCassaforteEventArgs>(got[2]);
            // LogCode keeps its leading zero as the string "05", Log gets a text for it, and Code
            // 77 comes from the first number after the payload.
            Assert.Equal(new object[] { 77, "05", "Cassaforte aperta con chiave", "10:00", "01/02/2024", false, (short)3, (short)1, (short)1 },
                new object[] { c.Code, c.LogCode, c.Log, c.xHour, c.xDate, c.EndLog, c.V_Address, c.Ind, c.Srv });
            // LogCode 20 gets no Log text, so that whole payload is expected back as XMESSAGE.
            Assert.Equal("ReadLogCassaforte;20;10:00;01/02/2024;False;3;1", Assert.IsType<XMESSAGEEventArgs>(got[3]).Msg);
            var m = Assert.IsType<XMESSAGEEventArgs>(got[4]);
            // An XMESSAGE payload gives Msg its text, V_Address and Ind 3 and 1, and |12|1|34
            // gives Code 12, Srv 1 and XSCode 34.
            Assert.Equal(new object[] { "Server pronto", 12, 34, (short)3, (short)1, (short)1 },
                new object[] { m.Msg, m.Code, m.XSCode, m.V_Address, m.Ind, m.Srv });
        }
    }
}
