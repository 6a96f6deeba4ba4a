using System;
using System.Collections.Generic;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;

namespace TestXComm31.Tests.Form1Jobs
{
    // Form1 as the program starts it (My.MyProject.Forms.Form1), and what a user does on it that
    // Windows Forms offers no call for: answering the InputBox and MsgBox dialogs.
    internal static class Form1Session
    {
        internal static TestXComm31.Form1 Open(StandIn s, params string[] script)
        {
            s.Script(script);
            TestXComm31.Form1 form = My.MyProject.Forms.Form1;
            form.Show();
            s.WaitFor(() => s.Output.Contains("XComm ProcessName("));
            return form;
        }

        // Runs the action, typing the answers, in turn, into the InputBox dialogs it opens and
        // confirming them; message boxes are confirmed too. Returns the texts of the message boxes.
        internal static List<string> Answering(Action action, params string[] answers)
        {
            List<string> messages = new List<string>();
            Queue<string> pending = new Queue<string>(answers);
            HashSet<Form> seen = new HashSet<Form>();
            using (Timer timer = new Timer { Interval = 50 })
            {
                timer.Tick += (sender, e) =>
                {
                    foreach (Form dialog in Application.OpenForms.Cast<Form>().Where(f => f.Modal && seen.Add(f)).ToArray())
                    {
                        TextBox box = dialog.Controls.OfType<TextBox>().FirstOrDefault();
                        if (box != null)
                        {
                            box.Text = pending.Count > 0 ? pending.Dequeue() : "";
                        }
                        else
                        {
                            // Mono's message box draws its text; it keeps it in this field
                            FieldInfo text = dialog.GetType().GetField("msgbox_text", BindingFlags.Instance | BindingFlags.NonPublic);
                            messages.Add(text != null ? (string)text.GetValue(dialog) : dialog.Text);
                        }
                        ((Button)dialog.AcceptButton).PerformClick();
                    }
                };
                timer.Start();
                action();
            }
            return messages;
        }
    }
}
