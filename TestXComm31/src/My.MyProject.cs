namespace TestXComm31.My
{
    using System.Windows.Forms;

    /// <summary>
    /// The program's default form instances, as the Visual Basic compiler supplies them: each form
    /// is created on first use and created again once it has been closed and disposed.
    /// </summary>
    internal static class MyProject
    {
        private static readonly MyForms m_Forms = new MyForms();

        internal static MyForms Forms
        {
            get { return m_Forms; }
        }

        internal sealed class MyForms
        {
            private Form1 m_Form1;
            private Form2 m_Form2;
            private Form3 m_Form3;
            private Form4 m_Form4;
            private Photo1 m_Photo1;
            private Player m_Player;

            private static T Create<T>(ref T instance) where T : Form, new()
            {
                if (instance == null || instance.IsDisposed)
                {
                    instance = new T();
                }
                return instance;
            }

            public Form1 Form1 { get { return Create(ref m_Form1); } set { m_Form1 = value; } }
            public Form2 Form2 { get { return Create(ref m_Form2); } set { m_Form2 = value; } }
            public Form3 Form3 { get { return Create(ref m_Form3); } set { m_Form3 = value; } }
            public Form4 Form4 { get { return Create(ref m_Form4); } set { m_Form4 = value; } }
            public Photo1 Photo1 { get { return Create(ref m_Photo1); } set { m_Photo1 = value; } }
            public Player Player { get { return Create(ref m_Player); } set { m_Player = value; } }
        }
    }
}
