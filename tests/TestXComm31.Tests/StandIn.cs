// Test helper for tests that drive forms over the XComm control stand-in (stubs/XCommControl.cs).
//
//   [Fact]
//   public void Something() => StandIn.Run(s =>
//   {
//       s.Script("OH=True", "XCommFault|lost server");  // before the form (and so the control) is made
//       var form = new Form1();
//       form.Show();                                     // the control is created with its handle
//       s.WaitFor(() => form.List1.Items.Count > 0);    // pumps Application.DoEvents; throws on timeout
//       Assert.Contains("XComm OH(2, 1, 1, 1, pippo)", s.Lines);
//   });
//
// Run executes the body on one STA thread that all tests share (Mono's Windows Forms wants its
// windows on one thread), with Console.Out captured: Output/Lines hold what the stand-in printed.
// Afterwards it closes the forms left open, clears XCOMM_SCRIPT and gives Console.Out back.
// A scripted event is raised one per timer tick (XCommControl.TickInterval ms) once the sink is
// connected, so wait for its effect with WaitFor. DISPLAY must name an X server (Xvfb).
using System;
using System.Collections.Concurrent;
using System.IO;
using System.Linq;
using System.Runtime.ExceptionServices;
using System.Threading;
using System.Windows.Forms;

namespace TestXComm31.Tests
{
    public sealed class StandIn
    {
        private static readonly BlockingCollection<Action> work = new BlockingCollection<Action>();
        private static Thread thread;

        private readonly StringWriter output = new StringWriter();
        private string script;

        public string Output => output.ToString();

        public string[] Lines => Output.Split(new[] { Environment.NewLine }, StringSplitOptions.RemoveEmptyEntries);

        public static void Run(Action<StandIn> body)
        {
            lock (work)
            {
                if (thread == null)
                {
                    thread = new Thread(() => { foreach (Action a in work.GetConsumingEnumerable()) a(); }) { IsBackground = true };
                    thread.SetApartmentState(ApartmentState.STA);
                    thread.Start();
                }
            }
            ExceptionDispatchInfo failure = null;
            using (ManualResetEventSlim done = new ManualResetEventSlim())
            {
                work.Add(() =>
                {
                    StandIn s = new StandIn();
                    TextWriter console = Console.Out;
                    Console.SetOut(s.output);
                    try
                    {
                        body(s);
                    }
                    catch (Exception e)
                    {
                        failure = ExceptionDispatchInfo.Capture(e);
                    }
                    finally
                    {
                        foreach (Form form in Application.OpenForms.Cast<Form>().ToArray())
                        {
                            form.Dispose();
                        }
                        Application.DoEvents();
                        Console.SetOut(console);
                        Environment.SetEnvironmentVariable("XCOMM_SCRIPT", null);
                        if (s.script != null)
                        {
                            File.Delete(s.script);
                        }
                        done.Set();
                    }
                });
                done.Wait();
            }
            failure?.Throw();
        }

        /// <summary>
        /// Writes the lines to a temporary script and names it in XCOMM_SCRIPT.
        /// </summary>
        public void Script(params string[] lines)
        {
            script = script ?? Path.GetTempFileName();
            File.WriteAllLines(script, lines);
            Environment.SetEnvironmentVariable("XCOMM_SCRIPT", script);
        }

        /// <summary>
        /// Pumps Application.DoEvents until the condition holds; throws TimeoutException after
        /// timeoutMs, with what the stand-in printed.
        /// </summary>
        public void WaitFor(Func<bool> condition, int timeoutMs = 20000)
        {
            DateTime end = DateTime.Now.AddMilliseconds(timeoutMs);
            while (!condition())
            {
                if (DateTime.Now > end)
                {
                    throw new TimeoutException("condition not met; the stand-in printed:" + Environment.NewLine + Output);
                }
                Application.DoEvents();
                Thread.Sleep(10);
            }
        }
    }
}
