using System;
using System.Reflection;
using System.Windows.Forms;

namespace TestXComm31.Tests.Forms
{
    // The forms as the program opens them: Form1 shown (its XComm control made with the handle),
    // then the trigger on Form1 pressed.
    internal static class Open
    {
        public static T From<T>(Func<Form1, Button> trigger, Func<T> form) where T : Form
        {
            Form1 form1 = My.MyProject.Forms.Form1;
            form1.Show();
            trigger(form1).PerformClick();
            return form();
        }

        // What the user's mouse, or the window system, raises on a control that has no Perform method for it.
        public static void Raise(Control control, string on, EventArgs e)
        {
            control.GetType().GetMethod(on, BindingFlags.NonPublic | BindingFlags.Instance, null, new[] { e.GetType() }, null).Invoke(control, new object[] { e });
        }
    }
}
