using System.Windows.Forms;
using TestXComm31.Tests;
using Xunit;

namespace XC_Class.Tests.Methods
{
    public class XCommNetMethodsTests
    {
        // The calls of WindowsApplication1's buttons and menu, each reaching the control with its values.
        [Fact]
        public void EachMethodSendsItsCommandToTheControl() => StandIn.Run(s =>
        {
            // Scripts the value that the second XML call, which passes "*" as its last argument,
            // is expected to return.
            s.Script("XML=XML_Value");
            var net = new XCommNet();
            var form = new Form();
            form.Controls.Add(net);
            form.Show();
            net.OH(1, 1, 3, "1", "pippo");
            net.CommandScene("0", 2, 1, "pippo");
            net.StartServer();
            net.StartWorkstation();
            net.DOH(2, 1, 1, "0", "pippo");
            net.XML("xml", @"C:\FileXML.xml", "", "", "NomeValue", "ValoreScritto");
            Assert.Equal("XML_Value", net.XML("xml", @"C:\FileXML.xml", "", "", "NomeValue", "*"));
            net.HP_SetOnOff(1, 30, 0, 1, 1, "pippo");
            net.Read_LogCard(3, 1);
            // Each call adds one line in call order, empty arguments show as nothing between
            // commas, and Read_LogCard is logged as ReadLogCard.
            Assert.Equal(new[]
            {
                "XComm OH(1, 1, 3, 1, pippo)",
                "XComm CommandScene(0, 2, 1, pippo)",
                "XComm StartServer()",
                "XComm StartWorkstation()",
                "XComm DOH(2, 1, 1, 0, pippo)",
                @"XComm XML(xml, C:\FileXML.xml, , , NomeValue, ValoreScritto)",
                @"XComm XML(xml, C:\FileXML.xml, , , NomeValue, *)",
                "XComm HP_SetOnOff(1, 30, 0, 1, 1, pippo)",
                "XComm ReadLogCard(3, 1)",
            }, s.Lines);
        });
    }
}
