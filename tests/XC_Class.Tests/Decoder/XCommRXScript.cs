using System;
using System.IO;
using System.Threading;
using System.Windows.Forms;
using XC_Class;

namespace XC_Class.Tests.Decoder
{
    // Opens a Form holding an XCommNet whose XComm stand-in plays the given script lines
    // (XCOMM_SCRIPT), and pumps the message loop until done() or a timeout.
    internal static class XCommRXScript
    {
        internal static void Run(Action<XCommNet> wire, Func<bool> done, params string[] lines)
        {
            string path = Path.GetTempFileName();
            File.WriteAllLines(path, lines);
            Environment.SetEnvironmentVariable("XCOMM_SCRIPT", path);
            try
            {
                using (Form form = new Form())
                {
                    XCommNet net = new XCommNet();
                    wire(net);
                    form.Controls.Add(net);
                    form.Show();
                    DateTime end = DateTime.Now.AddSeconds(20);
                    while (!done() && DateTime.Now < end)
                    {
                        Application.DoEvents();
                        Thread.Sleep(5);
                    }
                }
            }
            finally
            {
                Environment.SetEnvironmentVariable("XCOMM_SCRIPT", null);
                File.Delete(path);
            }
        }
    }
}
