/*
 * Lays out seven bordered white labels in one row, 61 pixels apart, each registered in lblFlag1
 * under its index 0 to 6.
 */
namespace TestXComm31
{
	// The aux flags form that Form1's Command14 opens: seven flag labels, lblFlag1(0) to lblFlag1(6),
	// that Form1's StatusAux event colours (green set, white clear).
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
	internal class Form4 : System.Windows.Forms.Form
	{
		private System.ComponentModel.IContainer components;
		public Microsoft.VisualBasic.Compatibility.VB6.LabelArray lblFlag1;

		public Form4()
		{
			InitializeComponent();
		}

		protected override void Dispose(bool Disposing)
		{
			// The label array is created with components as its container, so disposing components
			// releases it.
			if (Disposing && components != null)
			{
				components.Dispose();
			}
			base.Dispose(Disposing);
		}

		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
			this.lblFlag1 = new Microsoft.VisualBasic.Compatibility.VB6.LabelArray(this.components);
			this.SuspendLayout();
			for (short i = 0; i <= 6; i++)
			{
				System.Windows.Forms.Label label = new System.Windows.Forms.Label();
				label.Name = "_lblFlag1_" + i;
				label.Text = "Flag " + i;
				label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
				label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
				label.BackColor = System.Drawing.Color.White;
				label.Size = new System.Drawing.Size(57, 25);
				label.Location = new System.Drawing.Point(8 + i * 61, 8);
				this.Controls.Add(label);
				this.lblFlag1.SetIndex(label, i);
			}
			this.Text = "Form4";
			this.ClientSize = new System.Drawing.Size(439, 41);
			this.ResumeLayout(false);
		}
	}
}
