/*
 * Checks that a scripted XCommRX message reaches the wrapper's event, with the wrapper as sender
 * and each field typed.
 */
using System.Windows.Forms;
using TestXComm31.Tests;
using Xunit;

namespace XC_Class.Tests.Wrapper
{
    public class AxXCommTests
    {
        [Fact]
        public void ScriptedXCommRXReachesTheEvent() => StandIn.Run(s =>
        {
            // The fields after the event name become msg, code, srv (a short) and xSCode, in that
            // order.
            s.Script("XCommRX|ReadCard;2;987654|7|3|-9");
            var ax = new AxXC_NET.AxXComm();
            object sender = null;
            AxXC_NET.__XComm_XCommRXEvent got = null;
            ax.XCommRX += (o, e) => { sender = o; got = e; };
            var form = new Form();
            form.Controls.Add(ax);
            form.Show();
            // Blocks until the handler has stored the event arguments.
            s.WaitFor(() => got != null);
            Assert.Same(ax, sender);
            Assert.Equal(new object[] { "ReadCard;2;987654", 7, (short)3, -9 }, new object[] { got.msg, got.code, got.srv, got.xSCode });
        });
    }
}
