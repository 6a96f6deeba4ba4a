namespace TestXComm31
{
	// The video form that Form1's Photo and PhotoWS open: the driver draws the camera picture into
	// the window of Picture1, whose handle Form1 hands to MyVideo.
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
	internal class Photo1 : System.Windows.Forms.Form
	{
		public System.Windows.Forms.PictureBox Picture1;

		public Photo1()
		{
			InitializeComponent();
		}

		private void InitializeComponent()
		{
			this.Picture1 = new System.Windows.Forms.PictureBox();
			this.SuspendLayout();
			this.Picture1.Name = "Picture1";
			this.Picture1.Dock = System.Windows.Forms.DockStyle.Fill;
			this.Picture1.BackColor = System.Drawing.Color.Black;
			this.Controls.Add(this.Picture1);
			this.Text = "Photo1";
			this.ClientSize = new System.Drawing.Size(352, 288);
			this.ResumeLayout(false);
		}
	}
}
