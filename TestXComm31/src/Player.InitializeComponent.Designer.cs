namespace TestXComm31
{
	using Microsoft.VisualBasic;
	using Microsoft.VisualBasic.CompilerServices;
	using System;
	using System.Diagnostics;
	using System.Drawing;
	using System.Runtime.CompilerServices;
	using System.Windows.Forms;


	partial class Player : System.Windows.Forms.Form
	{

		//NOTE: The following procedure is required by the Windows Form Designer
		//It can be modified using the Windows Form Designer.  
		//Do not modify it using the code editor.
		[DebuggerStepThrough()]
		private void InitializeComponent()
		{
			System.Resources.ResourceManager resources = new System.Resources.ResourceManager(typeof(Player));
			this.components = new System.ComponentModel.Container();
			this.ToolTip1 = new System.Windows.Forms.ToolTip(this.components);
			this.Frame4 = new System.Windows.Forms.GroupBox();
			this.Frame5 = new System.Windows.Forms.GroupBox();
			this.Picture1 = new System.Windows.Forms.Panel();
			this.TrackTime = new System.Windows.Forms.Label();
			this.LabelInfo = new System.Windows.Forms.Label();
			this.Slider = new AxComctlLib.AxSlider();
			this._Slider1_0 = new AxComctlLib.AxSlider();
			this._Slider1_1 = new AxComctlLib.AxSlider();
			this._Slider1_2 = new AxComctlLib.AxSlider();
			this._Slider1_3 = new AxComctlLib.AxSlider();
			this._Slider1_4 = new AxComctlLib.AxSlider();
			this._Slider1_5 = new AxComctlLib.AxSlider();
			this._Slider1_6 = new AxComctlLib.AxSlider();
			this._Slider1_7 = new AxComctlLib.AxSlider();
			this._Slider1_8 = new AxComctlLib.AxSlider();
			this._Slider1_9 = new AxComctlLib.AxSlider();
			this._Slider1_10 = new AxComctlLib.AxSlider();
			this.Command21 = new System.Windows.Forms.Button();
			this.Command22 = new System.Windows.Forms.Button();
			this.Command23 = new System.Windows.Forms.Button();
			this.Command24 = new System.Windows.Forms.Button();
			this.Command25 = new System.Windows.Forms.Button();
			this.Command26 = new System.Windows.Forms.Button();
			this.Command27 = new System.Windows.Forms.Button();
			this.Command28 = new System.Windows.Forms.Button();
			this.Command29 = new System.Windows.Forms.Button();
			this.Command30 = new System.Windows.Forms.Button();
			this.Command31 = new System.Windows.Forms.Button();
			this.Check2 = new System.Windows.Forms.CheckBox();
			this.Timer1 = new System.Windows.Forms.Timer(this.components);
			this.SliderVol = new AxComctlLib.AxSlider();
			this.SliderBal = new AxComctlLib.AxSlider();
			this._Label1_0 = new System.Windows.Forms.Label();
			this._Led_1 = new System.Windows.Forms.Label();
			this._Led_4 = new System.Windows.Forms.Label();
			this._Led_2 = new System.Windows.Forms.Label();
			this._Led_3 = new System.Windows.Forms.Label();
			this._Label1_9 = new System.Windows.Forms.Label();
			this._Label3_0 = new System.Windows.Forms.Label();
			this._Led_0 = new System.Windows.Forms.Label();
			this._Label3_3 = new System.Windows.Forms.Label();
			this._Label3_2 = new System.Windows.Forms.Label();
			this._Label3_1 = new System.Windows.Forms.Label();
			this._Label3_4 = new System.Windows.Forms.Label();
			this.Frame3 = new System.Windows.Forms.GroupBox();
			this._Option1_900 = new System.Windows.Forms.RadioButton();
			this._Option1_1 = new System.Windows.Forms.RadioButton();
			this._Option1_2 = new System.Windows.Forms.RadioButton();
			this._Option1_3 = new System.Windows.Forms.RadioButton();
			this._Option1_4 = new System.Windows.Forms.RadioButton();
			this.Check1 = new System.Windows.Forms.CheckBox();
			this._Option1_5 = new System.Windows.Forms.RadioButton();
			this.Command2 = new System.Windows.Forms.Button();
			this.Command3 = new System.Windows.Forms.Button();
			this.Command4 = new System.Windows.Forms.Button();
			this.Command5 = new System.Windows.Forms.Button();
			this.Command6 = new System.Windows.Forms.Button();
			this.LabCurrentTime = new System.Windows.Forms.Label();
			this._Label1_4 = new System.Windows.Forms.Label();
			this.LabPlayer = new System.Windows.Forms.Label();
			this.Frame2 = new System.Windows.Forms.GroupBox();
			this.Command20 = new System.Windows.Forms.Button();
			this.Command19 = new System.Windows.Forms.Button();
			this.Command18 = new System.Windows.Forms.Button();
			this.Command17 = new System.Windows.Forms.Button();
			this.Command16 = new System.Windows.Forms.Button();
			this.Command15 = new System.Windows.Forms.Button();
			this.Command14 = new System.Windows.Forms.Button();
			this.Command13 = new System.Windows.Forms.Button();
			this.Command11 = new System.Windows.Forms.Button();
			this.Text1 = new System.Windows.Forms.TextBox();
			this.List1 = new System.Windows.Forms.ListBox();
			this.Command12 = new System.Windows.Forms.Button();
			this.Frame1 = new System.Windows.Forms.GroupBox();
			this.Command1 = new System.Windows.Forms.Button();
			this.Move_Renamed = new System.Windows.Forms.Button();
			this.MoveFrame = new System.Windows.Forms.TextBox();
			this.RateValue = new System.Windows.Forms.TextBox();
			this.Command7 = new System.Windows.Forms.Button();
			this.Command8 = new System.Windows.Forms.Button();
			this.VolRight = new System.Windows.Forms.TextBox();
			this.Command9 = new System.Windows.Forms.Button();
			this.VolLeft = new System.Windows.Forms.TextBox();
			this.Command10 = new System.Windows.Forms.Button();
			this.VolTxt = new System.Windows.Forms.TextBox();
			this.LabProgress = new System.Windows.Forms.Label();
			this._Label1_1 = new System.Windows.Forms.Label();
			this.LabMove = new System.Windows.Forms.Label();
			this._Label1_2 = new System.Windows.Forms.Label();
			this.LabCurrentFrame = new System.Windows.Forms.Label();
			this._Label1_3 = new System.Windows.Forms.Label();
			this.LabFrameSec = new System.Windows.Forms.Label();
			this._Label1_5 = new System.Windows.Forms.Label();
			this.LabTotalTime = new System.Windows.Forms.Label();
			this._Label1_6 = new System.Windows.Forms.Label();
			this.LabStatus = new System.Windows.Forms.Label();
			this._Label1_7 = new System.Windows.Forms.Label();
			this.LabRate = new System.Windows.Forms.Label();
			this._Label1_8 = new System.Windows.Forms.Label();
			this.Label1 = new Microsoft.VisualBasic.Compatibility.VB6.LabelArray(this.components);
			this.Label3 = new Microsoft.VisualBasic.Compatibility.VB6.LabelArray(this.components);
			this.Led = new Microsoft.VisualBasic.Compatibility.VB6.LabelArray(this.components);
			this.Option1 = new Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(this.components);
			this.Slider1 = new AxSliderArray.AxSliderArray(this.components);
			this.Frame4.SuspendLayout();
			this.Frame5.SuspendLayout();
			this.Picture1.SuspendLayout();
			this.Frame3.SuspendLayout();
			this.Frame2.SuspendLayout();
			this.Frame1.SuspendLayout();
			this.SuspendLayout();
			//
			//ToolTip1
			//
			this.ToolTip1.Active = true;
			((System.ComponentModel.ISupportInitialize)this.Slider).BeginInit();
			((System.ComponentModel.ISupportInitialize)this._Slider1_0).BeginInit();
			((System.ComponentModel.ISupportInitialize)this._Slider1_1).BeginInit();
			((System.ComponentModel.ISupportInitialize)this._Slider1_2).BeginInit();
			((System.ComponentModel.ISupportInitialize)this._Slider1_3).BeginInit();
			((System.ComponentModel.ISupportInitialize)this._Slider1_4).BeginInit();
			((System.ComponentModel.ISupportInitialize)this._Slider1_5).BeginInit();
			((System.ComponentModel.ISupportInitialize)this._Slider1_6).BeginInit();
			((System.ComponentModel.ISupportInitialize)this._Slider1_7).BeginInit();
			((System.ComponentModel.ISupportInitialize)this._Slider1_8).BeginInit();
			((System.ComponentModel.ISupportInitialize)this._Slider1_9).BeginInit();
			((System.ComponentModel.ISupportInitialize)this._Slider1_10).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.SliderVol).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.SliderBal).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.Label1).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.Label3).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.Led).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.Option1).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.Slider1).BeginInit();
			//
			//Player
			//
			this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle;
			this.Text = "Multimedia Player";
			this.ClientSize = new System.Drawing.Size(698, 718);
			this.Location = new System.Drawing.Point(3, 22);
			this.Icon = (System.Drawing.Icon)resources.GetObject("Player.Icon");
			this.MaximizeBox = false;
			this.MinimizeBox = false;
			this.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation;
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.BackColor = System.Drawing.SystemColors.Control;
			this.ControlBox = true;
			this.Enabled = true;
			this.KeyPreview = false;
			this.Cursor = System.Windows.Forms.Cursors.Default;
			this.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.ShowInTaskbar = true;
			this.HelpButton = false;
			this.WindowState = System.Windows.Forms.FormWindowState.Normal;
			this.Name = "Player";
			//
			//Frame4
			//
			this.Frame4.BackColor = System.Drawing.Color.FromArgb(Convert.ToInt32(255), Convert.ToInt32(255), Convert.ToInt32(192));
			this.Frame4.Text = "WINAMP CONTROL";
			this.Frame4.Size = new System.Drawing.Size(699, 255);
			this.Frame4.Location = new System.Drawing.Point(0, 306);
			this.Frame4.TabIndex = 55;
			this.Frame4.Enabled = true;
			this.Frame4.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Frame4.Visible = true;
			this.Frame4.Name = "Frame4";
			//
			//Frame5
			//
			this.Frame5.Size = new System.Drawing.Size(653, 91);
			this.Frame5.Location = new System.Drawing.Point(24, 14);
			this.Frame5.TabIndex = 77;
			this.Frame5.BackColor = System.Drawing.SystemColors.Control;
			this.Frame5.Enabled = true;
			this.Frame5.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Frame5.Visible = true;
			this.Frame5.Name = "Frame5";
			//
			//Picture1
			//
			this.Picture1.BackColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(128));
			this.Picture1.ForeColor = System.Drawing.SystemColors.WindowText;
			this.Picture1.Size = new System.Drawing.Size(397, 35);
			this.Picture1.Location = new System.Drawing.Point(4, 12);
			this.Picture1.TabIndex = 78;
			this.Picture1.Dock = System.Windows.Forms.DockStyle.None;
			this.Picture1.CausesValidation = true;
			this.Picture1.Enabled = true;
			this.Picture1.Cursor = System.Windows.Forms.Cursors.Default;
			this.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Picture1.TabStop = true;
			this.Picture1.Visible = true;
			this.Picture1.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.Picture1.Name = "Picture1";
			//
			//TrackTime
			//
			this.TrackTime.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			this.TrackTime.BackColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(128));
			this.TrackTime.Text = "*.*";
			this.TrackTime.Font = new System.Drawing.Font("NI7SEG", 12.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)0));
			this.TrackTime.ForeColor = System.Drawing.Color.White;
			this.TrackTime.Size = new System.Drawing.Size(129, 33);
			this.TrackTime.Location = new System.Drawing.Point(250, 10);
			this.TrackTime.TabIndex = 80;
			this.TrackTime.Enabled = true;
			this.TrackTime.Cursor = System.Windows.Forms.Cursors.Default;
			this.TrackTime.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.TrackTime.UseMnemonic = true;
			this.TrackTime.Visible = true;
			this.TrackTime.AutoSize = false;
			this.TrackTime.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.TrackTime.Name = "TrackTime";
			//
			//LabelInfo
			//
			this.LabelInfo.BackColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(128));
			this.LabelInfo.Text = "*.*";
			this.LabelInfo.Font = new System.Drawing.Font("Orbit-B BT", 12.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)0));
			this.LabelInfo.ForeColor = System.Drawing.Color.White;
			this.LabelInfo.Size = new System.Drawing.Size(217, 17);
			this.LabelInfo.Location = new System.Drawing.Point(14, 10);
			this.LabelInfo.TabIndex = 79;
			this.LabelInfo.TextAlign = System.Drawing.ContentAlignment.TopLeft;
			this.LabelInfo.Enabled = true;
			this.LabelInfo.Cursor = System.Windows.Forms.Cursors.Default;
			this.LabelInfo.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.LabelInfo.UseMnemonic = true;
			this.LabelInfo.Visible = true;
			this.LabelInfo.AutoSize = false;
			this.LabelInfo.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.LabelInfo.Name = "LabelInfo";

			//
			//Slider
			//
			this.Slider.OcxState = ((System.Windows.Forms.AxHost.State)(resources.GetObject("Slider.OcxState")));
			this.Slider.Size = new System.Drawing.Size(379, 39);
			this.Slider.Location = new System.Drawing.Point(4, 52);
			this.Slider.TabIndex = 81;
			this.Slider.Name = "Slider";
			//
			//_Slider1_0
			//
			this._Slider1_0.OcxState = ((System.Windows.Forms.AxHost.State)(resources.GetObject("_Slider1_0.OcxState")));
			this._Slider1_0.Size = new System.Drawing.Size(17, 57);
			this._Slider1_0.Location = new System.Drawing.Point(450, 22);
			this._Slider1_0.TabIndex = 82;
			this._Slider1_0.Name = "_Slider1_0";


			this._Slider1_1.OcxState = ((System.Windows.Forms.AxHost.State)(resources.GetObject("_Slider1_1.OcxState")));
			this._Slider1_1.Size = new System.Drawing.Size(17, 57);
			this._Slider1_1.Location = new System.Drawing.Point(469, 22);
			this._Slider1_1.TabIndex = 83;
			this._Slider1_1.Name = "_Slider1_1";


			this._Slider1_2.OcxState = ((System.Windows.Forms.AxHost.State)(resources.GetObject("_Slider1_2.OcxState")));
			this._Slider1_2.Size = new System.Drawing.Size(17, 57);
			this._Slider1_2.Location = new System.Drawing.Point(488, 22);
			this._Slider1_2.TabIndex = 84;
			this._Slider1_2.Name = "_Slider1_2";


			this._Slider1_3.OcxState = ((System.Windows.Forms.AxHost.State)(resources.GetObject("_Slider1_3.OcxState")));
			this._Slider1_3.Size = new System.Drawing.Size(17, 57);
			this._Slider1_3.Location = new System.Drawing.Point(507, 22);
			this._Slider1_3.TabIndex = 85;
			this._Slider1_3.Name = "_Slider1_3";


			this._Slider1_4.OcxState = ((System.Windows.Forms.AxHost.State)(resources.GetObject("_Slider1_4.OcxState")));
			this._Slider1_4.Size = new System.Drawing.Size(17, 57);
			this._Slider1_4.Location = new System.Drawing.Point(525, 22);
			this._Slider1_4.TabIndex = 86;
			this._Slider1_4.Name = "_Slider1_4";


			this._Slider1_5.OcxState = ((System.Windows.Forms.AxHost.State)(resources.GetObject("_Slider1_5.OcxState")));
			this._Slider1_5.Size = new System.Drawing.Size(17, 57);
			this._Slider1_5.Location = new System.Drawing.Point(544, 22);
			this._Slider1_5.TabIndex = 87;
			this._Slider1_5.Name = "_Slider1_5";


			this._Slider1_6.OcxState = ((System.Windows.Forms.AxHost.State)(resources.GetObject("_Slider1_6.OcxState")));
			this._Slider1_6.Size = new System.Drawing.Size(17, 57);
			this._Slider1_6.Location = new System.Drawing.Point(563, 22);
			this._Slider1_6.TabIndex = 88;
			this._Slider1_6.Name = "_Slider1_6";


			this._Slider1_7.OcxState = ((System.Windows.Forms.AxHost.State)(resources.GetObject("_Slider1_7.OcxState")));
			this._Slider1_7.Size = new System.Drawing.Size(17, 57);
			this._Slider1_7.Location = new System.Drawing.Point(582, 22);
			this._Slider1_7.TabIndex = 89;
			this._Slider1_7.Name = "_Slider1_7";


			this._Slider1_8.OcxState = ((System.Windows.Forms.AxHost.State)(resources.GetObject("_Slider1_8.OcxState")));
			this._Slider1_8.Size = new System.Drawing.Size(17, 57);
			this._Slider1_8.Location = new System.Drawing.Point(601, 22);
			this._Slider1_8.TabIndex = 90;
			this._Slider1_8.Name = "_Slider1_8";


			this._Slider1_9.OcxState = ((System.Windows.Forms.AxHost.State)(resources.GetObject("_Slider1_9.OcxState")));
			this._Slider1_9.Size = new System.Drawing.Size(17, 57);
			this._Slider1_9.Location = new System.Drawing.Point(620, 22);
			this._Slider1_9.TabIndex = 91;
			this._Slider1_9.Name = "_Slider1_9";


			this._Slider1_10.OcxState = ((System.Windows.Forms.AxHost.State)(resources.GetObject("_Slider1_10.OcxState")));
			this._Slider1_10.Size = new System.Drawing.Size(17, 57);
			this._Slider1_10.Location = new System.Drawing.Point(406, 22);
			this._Slider1_10.TabIndex = 92;
			this._Slider1_10.Name = "_Slider1_10";
			//
			//Command21
			//
			this.Command21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command21.Text = "<<";
			this.Command21.Size = new System.Drawing.Size(47, 25);
			this.Command21.Location = new System.Drawing.Point(146, 130);
			this.Command21.TabIndex = 67;
			this.Command21.BackColor = System.Drawing.SystemColors.Control;
			this.Command21.CausesValidation = true;
			this.Command21.Enabled = true;
			this.Command21.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command21.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command21.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command21.TabStop = true;
			this.Command21.Name = "Command21";
			//
			//Command22
			//
			this.Command22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command22.Text = ">>";
			this.Command22.Size = new System.Drawing.Size(47, 25);
			this.Command22.Location = new System.Drawing.Point(196, 130);
			this.Command22.TabIndex = 66;
			this.Command22.BackColor = System.Drawing.SystemColors.Control;
			this.Command22.CausesValidation = true;
			this.Command22.Enabled = true;
			this.Command22.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command22.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command22.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command22.TabStop = true;
			this.Command22.Name = "Command22";
			//
			//Command23
			//
			this.Command23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command23.Text = "LOAD WINAMP";
			this.Command23.Size = new System.Drawing.Size(121, 33);
			this.Command23.Location = new System.Drawing.Point(20, 106);
			this.Command23.TabIndex = 65;
			this.Command23.BackColor = System.Drawing.SystemColors.Control;
			this.Command23.CausesValidation = true;
			this.Command23.Enabled = true;
			this.Command23.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command23.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command23.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command23.TabStop = true;
			this.Command23.Name = "Command23";
			//
			//Command24
			//
			this.Command24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command24.Text = "Displays - hides";
			this.Command24.Size = new System.Drawing.Size(121, 33);
			this.Command24.Location = new System.Drawing.Point(20, 140);
			this.Command24.TabIndex = 64;
			this.Command24.BackColor = System.Drawing.SystemColors.Control;
			this.Command24.CausesValidation = true;
			this.Command24.Enabled = true;
			this.Command24.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command24.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command24.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command24.TabStop = true;
			this.Command24.Name = "Command24";
			//
			//Command25
			//
			this.Command25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command25.Text = "Close WinAmp";
			this.Command25.Size = new System.Drawing.Size(121, 33);
			this.Command25.Location = new System.Drawing.Point(20, 174);
			this.Command25.TabIndex = 63;
			this.Command25.BackColor = System.Drawing.SystemColors.Control;
			this.Command25.CausesValidation = true;
			this.Command25.Enabled = true;
			this.Command25.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command25.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command25.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command25.TabStop = true;
			this.Command25.Name = "Command25";
			//
			//Command26
			//
			this.Command26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command26.Text = "Repeat";
			this.Command26.Size = new System.Drawing.Size(65, 19);
			this.Command26.Location = new System.Drawing.Point(154, 162);
			this.Command26.TabIndex = 62;
			this.Command26.BackColor = System.Drawing.SystemColors.Control;
			this.Command26.CausesValidation = true;
			this.Command26.Enabled = true;
			this.Command26.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command26.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command26.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command26.TabStop = true;
			this.Command26.Name = "Command26";
			//
			//Command27
			//
			this.Command27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command27.Text = "Random";
			this.Command27.Size = new System.Drawing.Size(65, 19);
			this.Command27.Location = new System.Drawing.Point(154, 184);
			this.Command27.TabIndex = 61;
			this.Command27.BackColor = System.Drawing.SystemColors.Control;
			this.Command27.CausesValidation = true;
			this.Command27.Enabled = true;
			this.Command27.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command27.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command27.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command27.TabStop = true;
			this.Command27.Name = "Command27";
			//
			//Command28
			//
			this.Command28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command28.Text = "EQ ON";
			this.Command28.Size = new System.Drawing.Size(65, 19);
			this.Command28.Location = new System.Drawing.Point(250, 114);
			this.Command28.TabIndex = 60;
			this.Command28.BackColor = System.Drawing.SystemColors.Control;
			this.Command28.CausesValidation = true;
			this.Command28.Enabled = true;
			this.Command28.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command28.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command28.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command28.TabStop = true;
			this.Command28.Name = "Command28";
			//
			//Command29
			//
			this.Command29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command29.Text = "AUTO";
			this.Command29.Size = new System.Drawing.Size(65, 19);
			this.Command29.Location = new System.Drawing.Point(250, 136);
			this.Command29.TabIndex = 59;
			this.Command29.BackColor = System.Drawing.SystemColors.Control;
			this.Command29.CausesValidation = true;
			this.Command29.Enabled = true;
			this.Command29.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command29.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command29.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command29.TabStop = true;
			this.Command29.Name = "Command29";
			//
			//Command30
			//
			this.Command30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command30.Text = "Load List";
			this.Command30.Size = new System.Drawing.Size(105, 33);
			this.Command30.Location = new System.Drawing.Point(410, 202);
			this.Command30.TabIndex = 58;
			this.Command30.BackColor = System.Drawing.SystemColors.Control;
			this.Command30.CausesValidation = true;
			this.Command30.Enabled = true;
			this.Command30.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command30.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command30.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command30.TabStop = true;
			this.Command30.Name = "Command30";
			//
			//Command31
			//
			this.Command31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command31.Text = "Read EQ";
			this.Command31.Size = new System.Drawing.Size(105, 33);
			this.Command31.Location = new System.Drawing.Point(410, 122);
			this.Command31.TabIndex = 57;
			this.Command31.BackColor = System.Drawing.SystemColors.Control;
			this.Command31.CausesValidation = true;
			this.Command31.Enabled = true;
			this.Command31.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command31.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command31.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command31.TabStop = true;
			this.Command31.Name = "Command31";
			//
			//Check2
			//
			this.Check2.BackColor = System.Drawing.Color.FromArgb(Convert.ToInt32(255), Convert.ToInt32(255), Convert.ToInt32(192));
			this.Check2.Text = "Demo PLC Control";
			this.Check2.ForeColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(192));
			this.Check2.Size = new System.Drawing.Size(133, 23);
			this.Check2.Location = new System.Drawing.Point(558, 148);
			this.Check2.TabIndex = 56;
			this.Check2.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.Check2.FlatStyle = System.Windows.Forms.FlatStyle.Standard;
			this.Check2.CausesValidation = true;
			this.Check2.Enabled = true;
			this.Check2.Cursor = System.Windows.Forms.Cursors.Default;
			this.Check2.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Check2.Appearance = System.Windows.Forms.Appearance.Normal;
			this.Check2.TabStop = true;
			this.Check2.CheckState = System.Windows.Forms.CheckState.Unchecked;
			this.Check2.Visible = true;
			this.Check2.Name = "Check2";
			//
			//Timer1
			//
			this.Timer1.Interval = 300;
			this.Timer1.Enabled = true;
			//
			//SliderVol
			//
			this.SliderVol.OcxState = ((System.Windows.Forms.AxHost.State)(resources.GetObject("SliderVol.OcxState")));
			this.SliderVol.Size = new System.Drawing.Size(57, 17);
			this.SliderVol.Location = new System.Drawing.Point(338, 132);
			this.SliderVol.TabIndex = 68;
			this.SliderVol.Name = "SliderVol";
			//
			//SliderBal
			//
			this.SliderBal.OcxState = ((System.Windows.Forms.AxHost.State)(resources.GetObject("SliderBal.OcxState")));
			this.SliderBal.Size = new System.Drawing.Size(57, 17);
			this.SliderBal.Location = new System.Drawing.Point(338, 170);
			this.SliderBal.TabIndex = 69;
			this.SliderBal.Name = "SliderBal";
			//
			//_Label1_0
			//
			this._Label1_0.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			this._Label1_0.Text = "TRACK";
			this._Label1_0.ForeColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(192));
			this._Label1_0.Size = new System.Drawing.Size(95, 15);
			this._Label1_0.Location = new System.Drawing.Point(146, 112);
			this._Label1_0.TabIndex = 76;
			this._Label1_0.BackColor = System.Drawing.Color.Transparent;
			this._Label1_0.Enabled = true;
			this._Label1_0.Cursor = System.Windows.Forms.Cursors.Default;
			this._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._Label1_0.UseMnemonic = true;
			this._Label1_0.Visible = true;
			this._Label1_0.AutoSize = false;
			this._Label1_0.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this._Label1_0.Name = "_Label1_0";
			//
			//_Led_1
			//
			this._Led_1.Size = new System.Drawing.Size(23, 13);
			this._Led_1.Location = new System.Drawing.Point(218, 164);
			this._Led_1.BackColor = System.Drawing.Color.FromArgb(Convert.ToInt32(192), Convert.ToInt32(255), Convert.ToInt32(255));
			this._Led_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this._Led_1.Visible = true;
			this._Led_1.Name = "_Led_1";
			//
			//_Led_4
			//
			this._Led_4.Size = new System.Drawing.Size(23, 13);
			this._Led_4.Location = new System.Drawing.Point(218, 186);
			this._Led_4.BackColor = System.Drawing.Color.FromArgb(Convert.ToInt32(192), Convert.ToInt32(255), Convert.ToInt32(255));
			this._Led_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this._Led_4.Visible = true;
			this._Led_4.Name = "_Led_4";
			//
			//_Led_2
			//
			this._Led_2.Size = new System.Drawing.Size(23, 13);
			this._Led_2.Location = new System.Drawing.Point(314, 116);
			this._Led_2.BackColor = System.Drawing.Color.FromArgb(Convert.ToInt32(192), Convert.ToInt32(255), Convert.ToInt32(255));
			this._Led_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this._Led_2.Visible = true;
			this._Led_2.Name = "_Led_2";
			//
			//_Led_3
			//
			this._Led_3.Size = new System.Drawing.Size(23, 13);
			this._Led_3.Location = new System.Drawing.Point(314, 138);
			this._Led_3.BackColor = System.Drawing.Color.FromArgb(Convert.ToInt32(192), Convert.ToInt32(255), Convert.ToInt32(255));
			this._Led_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this._Led_3.Visible = true;
			this._Led_3.Name = "_Led_3";
			//
			//_Label1_9
			//
			this._Label1_9.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			this._Label1_9.Text = "Volume";
			this._Label1_9.ForeColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(192));
			this._Label1_9.Size = new System.Drawing.Size(57, 25);
			this._Label1_9.Location = new System.Drawing.Point(338, 116);
			this._Label1_9.TabIndex = 75;
			this._Label1_9.BackColor = System.Drawing.Color.Transparent;
			this._Label1_9.Enabled = true;
			this._Label1_9.Cursor = System.Windows.Forms.Cursors.Default;
			this._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._Label1_9.UseMnemonic = true;
			this._Label1_9.Visible = true;
			this._Label1_9.AutoSize = false;
			this._Label1_9.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this._Label1_9.Name = "_Label1_9";
			//
			//_Label3_0
			//
			this._Label3_0.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			this._Label3_0.Text = "Balance";
			this._Label3_0.ForeColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(192));
			this._Label3_0.Size = new System.Drawing.Size(57, 17);
			this._Label3_0.Location = new System.Drawing.Point(338, 154);
			this._Label3_0.TabIndex = 74;
			this._Label3_0.BackColor = System.Drawing.Color.Transparent;
			this._Label3_0.Enabled = true;
			this._Label3_0.Cursor = System.Windows.Forms.Cursors.Default;
			this._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._Label3_0.UseMnemonic = true;
			this._Label3_0.Visible = true;
			this._Label3_0.AutoSize = false;
			this._Label3_0.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this._Label3_0.Name = "_Label3_0";
			//
			//_Led_0
			//
			this._Led_0.Size = new System.Drawing.Size(23, 13);
			this._Led_0.Location = new System.Drawing.Point(516, 218);
			this._Led_0.BackColor = System.Drawing.Color.FromArgb(Convert.ToInt32(192), Convert.ToInt32(255), Convert.ToInt32(255));
			this._Led_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this._Led_0.Visible = true;
			this._Led_0.Name = "_Led_0";
			//
			//_Label3_3
			//
			this._Label3_3.Text = "Num Track";
			this._Label3_3.ForeColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(192));
			this._Label3_3.Size = new System.Drawing.Size(55, 15);
			this._Label3_3.Location = new System.Drawing.Point(608, 196);
			this._Label3_3.TabIndex = 73;
			this._Label3_3.TextAlign = System.Drawing.ContentAlignment.TopLeft;
			this._Label3_3.BackColor = System.Drawing.Color.Transparent;
			this._Label3_3.Enabled = true;
			this._Label3_3.Cursor = System.Windows.Forms.Cursors.Default;
			this._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._Label3_3.UseMnemonic = true;
			this._Label3_3.Visible = true;
			this._Label3_3.AutoSize = false;
			this._Label3_3.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this._Label3_3.Name = "_Label3_3";
			//
			//_Label3_2
			//
			this._Label3_2.Text = "Actual Track";
			this._Label3_2.ForeColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(192));
			this._Label3_2.Size = new System.Drawing.Size(67, 15);
			this._Label3_2.Location = new System.Drawing.Point(532, 196);
			this._Label3_2.TabIndex = 72;
			this._Label3_2.TextAlign = System.Drawing.ContentAlignment.TopLeft;
			this._Label3_2.BackColor = System.Drawing.Color.Transparent;
			this._Label3_2.Enabled = true;
			this._Label3_2.Cursor = System.Windows.Forms.Cursors.Default;
			this._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._Label3_2.UseMnemonic = true;
			this._Label3_2.Visible = true;
			this._Label3_2.AutoSize = false;
			this._Label3_2.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this._Label3_2.Name = "_Label3_2";
			//
			//_Label3_1
			//
			this._Label3_1.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			this._Label3_1.BackColor = System.Drawing.Color.FromArgb(Convert.ToInt32(192), Convert.ToInt32(255), Convert.ToInt32(255));
			this._Label3_1.Text = "0";
			this._Label3_1.Font = new System.Drawing.Font("Arial", 12.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)0));
			this._Label3_1.Size = new System.Drawing.Size(51, 21);
			this._Label3_1.Location = new System.Drawing.Point(540, 212);
			this._Label3_1.TabIndex = 71;
			this._Label3_1.Enabled = true;
			this._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText;
			this._Label3_1.Cursor = System.Windows.Forms.Cursors.Default;
			this._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._Label3_1.UseMnemonic = true;
			this._Label3_1.Visible = true;
			this._Label3_1.AutoSize = false;
			this._Label3_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this._Label3_1.Name = "_Label3_1";
			//
			//_Label3_4
			//
			this._Label3_4.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			this._Label3_4.BackColor = System.Drawing.Color.FromArgb(Convert.ToInt32(192), Convert.ToInt32(255), Convert.ToInt32(255));
			this._Label3_4.Text = "0";
			this._Label3_4.Font = new System.Drawing.Font("Arial", 12.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)0));
			this._Label3_4.Size = new System.Drawing.Size(51, 21);
			this._Label3_4.Location = new System.Drawing.Point(612, 212);
			this._Label3_4.TabIndex = 70;
			this._Label3_4.Enabled = true;
			this._Label3_4.ForeColor = System.Drawing.SystemColors.ControlText;
			this._Label3_4.Cursor = System.Windows.Forms.Cursors.Default;
			this._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._Label3_4.UseMnemonic = true;
			this._Label3_4.Visible = true;
			this._Label3_4.AutoSize = false;
			this._Label3_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this._Label3_4.Name = "_Label3_4";
			//
			//Frame3
			//
			this.Frame3.BackColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(128));
			this.Frame3.Text = "Comandi Comuni";
			this.Frame3.Size = new System.Drawing.Size(697, 161);
			this.Frame3.Location = new System.Drawing.Point(0, 560);
			this.Frame3.TabIndex = 31;
			this.Frame3.Enabled = true;
			this.Frame3.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Frame3.Visible = true;
			this.Frame3.Name = "Frame3";
			//
			//_Option1_900
			//
			this._Option1_900.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this._Option1_900.BackColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(128));
			this._Option1_900.Text = "WinAmp";
			this._Option1_900.ForeColor = System.Drawing.Color.White;
			this._Option1_900.Size = new System.Drawing.Size(99, 15);
			this._Option1_900.Location = new System.Drawing.Point(536, 106);
			this._Option1_900.TabIndex = 54;
			this._Option1_900.Checked = true;
			this._Option1_900.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this._Option1_900.CausesValidation = true;
			this._Option1_900.Enabled = true;
			this._Option1_900.Cursor = System.Windows.Forms.Cursors.Default;
			this._Option1_900.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._Option1_900.Appearance = System.Windows.Forms.Appearance.Normal;
			this._Option1_900.TabStop = true;
			this._Option1_900.Visible = true;
			this._Option1_900.Name = "_Option1_900";
			//
			//_Option1_1
			//
			this._Option1_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this._Option1_1.BackColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(128));
			this._Option1_1.Text = "Player 1";
			this._Option1_1.ForeColor = System.Drawing.Color.White;
			this._Option1_1.Size = new System.Drawing.Size(99, 15);
			this._Option1_1.Location = new System.Drawing.Point(536, 20);
			this._Option1_1.TabIndex = 43;
			this._Option1_1.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this._Option1_1.CausesValidation = true;
			this._Option1_1.Enabled = true;
			this._Option1_1.Cursor = System.Windows.Forms.Cursors.Default;
			this._Option1_1.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._Option1_1.Appearance = System.Windows.Forms.Appearance.Normal;
			this._Option1_1.TabStop = true;
			this._Option1_1.Checked = false;
			this._Option1_1.Visible = true;
			this._Option1_1.Name = "_Option1_1";
			//
			//_Option1_2
			//
			this._Option1_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this._Option1_2.BackColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(128));
			this._Option1_2.Text = "Player 2";
			this._Option1_2.ForeColor = System.Drawing.Color.White;
			this._Option1_2.Size = new System.Drawing.Size(99, 15);
			this._Option1_2.Location = new System.Drawing.Point(536, 38);
			this._Option1_2.TabIndex = 42;
			this._Option1_2.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this._Option1_2.CausesValidation = true;
			this._Option1_2.Enabled = true;
			this._Option1_2.Cursor = System.Windows.Forms.Cursors.Default;
			this._Option1_2.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._Option1_2.Appearance = System.Windows.Forms.Appearance.Normal;
			this._Option1_2.TabStop = true;
			this._Option1_2.Checked = false;
			this._Option1_2.Visible = true;
			this._Option1_2.Name = "_Option1_2";
			//
			//_Option1_3
			//
			this._Option1_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this._Option1_3.BackColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(128));
			this._Option1_3.Text = "Player 3";
			this._Option1_3.ForeColor = System.Drawing.Color.White;
			this._Option1_3.Size = new System.Drawing.Size(99, 15);
			this._Option1_3.Location = new System.Drawing.Point(536, 55);
			this._Option1_3.TabIndex = 41;
			this._Option1_3.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this._Option1_3.CausesValidation = true;
			this._Option1_3.Enabled = true;
			this._Option1_3.Cursor = System.Windows.Forms.Cursors.Default;
			this._Option1_3.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._Option1_3.Appearance = System.Windows.Forms.Appearance.Normal;
			this._Option1_3.TabStop = true;
			this._Option1_3.Checked = false;
			this._Option1_3.Visible = true;
			this._Option1_3.Name = "_Option1_3";
			//
			//_Option1_4
			//
			this._Option1_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this._Option1_4.BackColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(128));
			this._Option1_4.Text = "Player 4";
			this._Option1_4.ForeColor = System.Drawing.Color.White;
			this._Option1_4.Size = new System.Drawing.Size(99, 15);
			this._Option1_4.Location = new System.Drawing.Point(536, 72);
			this._Option1_4.TabIndex = 40;
			this._Option1_4.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this._Option1_4.CausesValidation = true;
			this._Option1_4.Enabled = true;
			this._Option1_4.Cursor = System.Windows.Forms.Cursors.Default;
			this._Option1_4.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._Option1_4.Appearance = System.Windows.Forms.Appearance.Normal;
			this._Option1_4.TabStop = true;
			this._Option1_4.Checked = false;
			this._Option1_4.Visible = true;
			this._Option1_4.Name = "_Option1_4";
			//
			//Check1
			//
			this.Check1.BackColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(128));
			this.Check1.Text = "Auto Repeat";
			this.Check1.ForeColor = System.Drawing.Color.White;
			this.Check1.Size = new System.Drawing.Size(99, 23);
			this.Check1.Location = new System.Drawing.Point(358, 22);
			this.Check1.TabIndex = 39;
			this.Check1.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.Check1.FlatStyle = System.Windows.Forms.FlatStyle.Standard;
			this.Check1.CausesValidation = true;
			this.Check1.Enabled = true;
			this.Check1.Cursor = System.Windows.Forms.Cursors.Default;
			this.Check1.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Check1.Appearance = System.Windows.Forms.Appearance.Normal;
			this.Check1.TabStop = true;
			this.Check1.CheckState = System.Windows.Forms.CheckState.Unchecked;
			this.Check1.Visible = true;
			this.Check1.Name = "Check1";
			//
			//_Option1_5
			//
			this._Option1_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this._Option1_5.BackColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(128));
			this._Option1_5.Text = "CD Audio";
			this._Option1_5.ForeColor = System.Drawing.Color.White;
			this._Option1_5.Size = new System.Drawing.Size(99, 15);
			this._Option1_5.Location = new System.Drawing.Point(536, 89);
			this._Option1_5.TabIndex = 38;
			this._Option1_5.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this._Option1_5.CausesValidation = true;
			this._Option1_5.Enabled = true;
			this._Option1_5.Cursor = System.Windows.Forms.Cursors.Default;
			this._Option1_5.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._Option1_5.Appearance = System.Windows.Forms.Appearance.Normal;
			this._Option1_5.TabStop = true;
			this._Option1_5.Checked = false;
			this._Option1_5.Visible = true;
			this._Option1_5.Name = "_Option1_5";
			//
			//Command2
			//
			this.Command2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command2.Text = "Play Multimedia";
			this.Command2.Size = new System.Drawing.Size(153, 43);
			this.Command2.Location = new System.Drawing.Point(34, 18);
			this.Command2.TabIndex = 36;
			this.Command2.BackColor = System.Drawing.SystemColors.Control;
			this.Command2.CausesValidation = true;
			this.Command2.Enabled = true;
			this.Command2.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command2.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command2.TabStop = true;
			this.Command2.Name = "Command2";
			//
			//Command3
			//
			this.Command3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command3.Text = "Resume after Pause/Stop";
			this.Command3.Size = new System.Drawing.Size(153, 43);
			this.Command3.Location = new System.Drawing.Point(34, 104);
			this.Command3.TabIndex = 35;
			this.Command3.BackColor = System.Drawing.SystemColors.Control;
			this.Command3.CausesValidation = true;
			this.Command3.Enabled = true;
			this.Command3.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command3.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command3.TabStop = true;
			this.Command3.Name = "Command3";
			//
			//Command4
			//
			this.Command4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command4.Text = "STOP";
			this.Command4.Size = new System.Drawing.Size(153, 43);
			this.Command4.Location = new System.Drawing.Point(188, 18);
			this.Command4.TabIndex = 34;
			this.Command4.BackColor = System.Drawing.SystemColors.Control;
			this.Command4.CausesValidation = true;
			this.Command4.Enabled = true;
			this.Command4.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command4.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command4.TabStop = true;
			this.Command4.Name = "Command4";
			//
			//Command5
			//
			this.Command5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command5.Text = "CLOSE Multimedia File";
			this.Command5.Size = new System.Drawing.Size(153, 43);
			this.Command5.Location = new System.Drawing.Point(188, 62);
			this.Command5.TabIndex = 33;
			this.Command5.BackColor = System.Drawing.SystemColors.Control;
			this.Command5.CausesValidation = true;
			this.Command5.Enabled = true;
			this.Command5.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command5.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command5.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command5.TabStop = true;
			this.Command5.Name = "Command5";
			//
			//Command6
			//
			this.Command6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command6.Text = "PAUSE";
			this.Command6.Size = new System.Drawing.Size(153, 43);
			this.Command6.Location = new System.Drawing.Point(34, 60);
			this.Command6.TabIndex = 32;
			this.Command6.BackColor = System.Drawing.SystemColors.Control;
			this.Command6.CausesValidation = true;
			this.Command6.Enabled = true;
			this.Command6.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command6.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command6.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command6.TabStop = true;
			this.Command6.Name = "Command6";
			//
			//LabCurrentTime
			//
			this.LabCurrentTime.TextAlign = System.Drawing.ContentAlignment.TopRight;
			this.LabCurrentTime.BackColor = System.Drawing.Color.White;
			this.LabCurrentTime.Text = "0";
			this.LabCurrentTime.ForeColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(128));
			this.LabCurrentTime.Size = new System.Drawing.Size(67, 15);
			this.LabCurrentTime.Location = new System.Drawing.Point(356, 46);
			this.LabCurrentTime.TabIndex = 45;
			this.LabCurrentTime.Enabled = true;
			this.LabCurrentTime.Cursor = System.Windows.Forms.Cursors.Default;
			this.LabCurrentTime.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.LabCurrentTime.UseMnemonic = true;
			this.LabCurrentTime.Visible = true;
			this.LabCurrentTime.AutoSize = false;
			this.LabCurrentTime.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.LabCurrentTime.Name = "LabCurrentTime";
			//
			//_Label1_4
			//
			this._Label1_4.Text = "Current Time";
			this._Label1_4.ForeColor = System.Drawing.Color.White;
			this._Label1_4.Size = new System.Drawing.Size(95, 15);
			this._Label1_4.Location = new System.Drawing.Point(426, 46);
			this._Label1_4.TabIndex = 44;
			this._Label1_4.TextAlign = System.Drawing.ContentAlignment.TopLeft;
			this._Label1_4.BackColor = System.Drawing.Color.Transparent;
			this._Label1_4.Enabled = true;
			this._Label1_4.Cursor = System.Windows.Forms.Cursors.Default;
			this._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._Label1_4.UseMnemonic = true;
			this._Label1_4.Visible = true;
			this._Label1_4.AutoSize = false;
			this._Label1_4.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this._Label1_4.Name = "_Label1_4";
			//
			//LabPlayer
			//
			this.LabPlayer.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			this.LabPlayer.Text = "Player Message";
			this.LabPlayer.ForeColor = System.Drawing.Color.White;
			this.LabPlayer.Size = new System.Drawing.Size(465, 37);
			this.LabPlayer.Location = new System.Drawing.Point(202, 126);
			this.LabPlayer.TabIndex = 37;
			this.LabPlayer.BackColor = System.Drawing.Color.Transparent;
			this.LabPlayer.Enabled = true;
			this.LabPlayer.Cursor = System.Windows.Forms.Cursors.Default;
			this.LabPlayer.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.LabPlayer.UseMnemonic = true;
			this.LabPlayer.Visible = true;
			this.LabPlayer.AutoSize = false;
			this.LabPlayer.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.LabPlayer.Name = "LabPlayer";
			//
			//Frame2
			//
			this.Frame2.BackColor = System.Drawing.Color.FromArgb(Convert.ToInt32(192), Convert.ToInt32(255), Convert.ToInt32(192));
			this.Frame2.Text = "CD AUDIO";
			this.Frame2.Size = new System.Drawing.Size(305, 305);
			this.Frame2.Location = new System.Drawing.Point(396, 2);
			this.Frame2.TabIndex = 26;
			this.Frame2.Enabled = true;
			this.Frame2.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Frame2.Visible = true;
			this.Frame2.Name = "Frame2";
			//
			//Command20
			//
			this.Command20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command20.Text = "Get CD LENGTH";
			this.Command20.Size = new System.Drawing.Size(111, 29);
			this.Command20.Location = new System.Drawing.Point(156, 258);
			this.Command20.TabIndex = 53;
			this.Command20.BackColor = System.Drawing.SystemColors.Control;
			this.Command20.CausesValidation = true;
			this.Command20.Enabled = true;
			this.Command20.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command20.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command20.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command20.TabStop = true;
			this.Command20.Name = "Command20";
			//
			//Command19
			//
			this.Command19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command19.Text = "Get Id CD";
			this.Command19.Size = new System.Drawing.Size(111, 29);
			this.Command19.Location = new System.Drawing.Point(156, 228);
			this.Command19.TabIndex = 52;
			this.Command19.BackColor = System.Drawing.SystemColors.Control;
			this.Command19.CausesValidation = true;
			this.Command19.Enabled = true;
			this.Command19.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command19.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command19.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command19.TabStop = true;
			this.Command19.Name = "Command19";
			//
			//Command18
			//
			this.Command18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command18.Text = "Get Status";
			this.Command18.Size = new System.Drawing.Size(111, 29);
			this.Command18.Location = new System.Drawing.Point(156, 108);
			this.Command18.TabIndex = 51;
			this.Command18.BackColor = System.Drawing.SystemColors.Control;
			this.Command18.CausesValidation = true;
			this.Command18.Enabled = true;
			this.Command18.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command18.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command18.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command18.TabStop = true;
			this.Command18.Name = "Command18";
			//
			//Command17
			//
			this.Command17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command17.Text = "Media Present ?";
			this.Command17.Size = new System.Drawing.Size(111, 29);
			this.Command17.Location = new System.Drawing.Point(156, 198);
			this.Command17.TabIndex = 50;
			this.Command17.BackColor = System.Drawing.SystemColors.Control;
			this.Command17.CausesValidation = true;
			this.Command17.Enabled = true;
			this.Command17.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command17.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command17.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command17.TabStop = true;
			this.Command17.Name = "Command17";
			//
			//Command16
			//
			this.Command16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command16.Text = "Get Status";
			this.Command16.Size = new System.Drawing.Size(111, 29);
			this.Command16.Location = new System.Drawing.Point(156, 168);
			this.Command16.TabIndex = 49;
			this.Command16.BackColor = System.Drawing.SystemColors.Control;
			this.Command16.CausesValidation = true;
			this.Command16.Enabled = true;
			this.Command16.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command16.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command16.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command16.TabStop = true;
			this.Command16.Name = "Command16";
			//
			//Command15
			//
			this.Command15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command15.Text = "Get Track Number";
			this.Command15.Size = new System.Drawing.Size(111, 29);
			this.Command15.Location = new System.Drawing.Point(156, 138);
			this.Command15.TabIndex = 48;
			this.Command15.BackColor = System.Drawing.SystemColors.Control;
			this.Command15.CausesValidation = true;
			this.Command15.Enabled = true;
			this.Command15.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command15.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command15.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command15.TabStop = true;
			this.Command15.Name = "Command15";
			//
			//Command14
			//
			this.Command14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command14.Text = "Close CD";
			this.Command14.Size = new System.Drawing.Size(99, 17);
			this.Command14.Location = new System.Drawing.Point(20, 252);
			this.Command14.TabIndex = 47;
			this.Command14.BackColor = System.Drawing.SystemColors.Control;
			this.Command14.CausesValidation = true;
			this.Command14.Enabled = true;
			this.Command14.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command14.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command14.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command14.TabStop = true;
			this.Command14.Name = "Command14";
			//
			//Command13
			//
			this.Command13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command13.Text = "Eject CD";
			this.Command13.Size = new System.Drawing.Size(99, 17);
			this.Command13.Location = new System.Drawing.Point(20, 232);
			this.Command13.TabIndex = 46;
			this.Command13.BackColor = System.Drawing.SystemColors.Control;
			this.Command13.CausesValidation = true;
			this.Command13.Enabled = true;
			this.Command13.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command13.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command13.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command13.TabStop = true;
			this.Command13.Name = "Command13";
			//
			//Command11
			//
			this.Command11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command11.Text = "LOAD CD AUDIO";
			this.Command11.Size = new System.Drawing.Size(153, 43);
			this.Command11.Location = new System.Drawing.Point(136, 54);
			this.Command11.TabIndex = 30;
			this.Command11.BackColor = System.Drawing.SystemColors.Control;
			this.Command11.CausesValidation = true;
			this.Command11.Enabled = true;
			this.Command11.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command11.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command11.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command11.TabStop = true;
			this.Command11.Name = "Command11";
			//
			//Text1
			//
			this.Text1.AutoSize = false;
			this.Text1.Size = new System.Drawing.Size(153, 19);
			this.Text1.Location = new System.Drawing.Point(136, 30);
			this.Text1.TabIndex = 29;
			this.Text1.Text = " Z:\\Track01.cda";
			this.Text1.AcceptsReturn = true;
			this.Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left;
			this.Text1.BackColor = System.Drawing.SystemColors.Window;
			this.Text1.CausesValidation = true;
			this.Text1.Enabled = true;
			this.Text1.ForeColor = System.Drawing.SystemColors.WindowText;
			this.Text1.HideSelection = true;
			this.Text1.ReadOnly = false;
			this.Text1.MaxLength = 0;
			this.Text1.Cursor = System.Windows.Forms.Cursors.IBeam;
			this.Text1.Multiline = false;
			this.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Text1.ScrollBars = System.Windows.Forms.ScrollBars.None;
			this.Text1.TabStop = true;
			this.Text1.Visible = true;
			this.Text1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.Text1.Name = "Text1";
			//
			//List1
			//
			this.List1.Size = new System.Drawing.Size(111, 163);
			this.List1.Location = new System.Drawing.Point(18, 30);
			this.List1.TabIndex = 28;
			this.List1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.List1.BackColor = System.Drawing.SystemColors.Window;
			this.List1.CausesValidation = true;
			this.List1.Enabled = true;
			this.List1.ForeColor = System.Drawing.SystemColors.WindowText;
			this.List1.IntegralHeight = true;
			this.List1.Cursor = System.Windows.Forms.Cursors.Default;
			this.List1.SelectionMode = System.Windows.Forms.SelectionMode.One;
			this.List1.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.List1.Sorted = false;
			this.List1.TabStop = true;
			this.List1.Visible = true;
			this.List1.MultiColumn = false;
			this.List1.Name = "List1";
			//
			//Command12
			//
			this.Command12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command12.Text = "Read Track Time";
			this.Command12.Size = new System.Drawing.Size(111, 29);
			this.Command12.Location = new System.Drawing.Point(18, 194);
			this.Command12.TabIndex = 27;
			this.Command12.BackColor = System.Drawing.SystemColors.Control;
			this.Command12.CausesValidation = true;
			this.Command12.Enabled = true;
			this.Command12.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command12.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command12.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command12.TabStop = true;
			this.Command12.Name = "Command12";
			//
			//Frame1
			//
			this.Frame1.BackColor = System.Drawing.Color.FromArgb(Convert.ToInt32(192), Convert.ToInt32(192), Convert.ToInt32(255));
			this.Frame1.Text = "File Multimediali";
			this.Frame1.Size = new System.Drawing.Size(393, 305);
			this.Frame1.Location = new System.Drawing.Point(0, 2);
			this.Frame1.TabIndex = 0;
			this.Frame1.Enabled = true;
			this.Frame1.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Frame1.Visible = true;
			this.Frame1.Name = "Frame1";
			//
			//Command1
			//
			this.Command1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command1.Text = "LOAD Multimedia File";
			this.Command1.Size = new System.Drawing.Size(153, 43);
			this.Command1.Location = new System.Drawing.Point(20, 18);
			this.Command1.TabIndex = 11;
			this.Command1.BackColor = System.Drawing.SystemColors.Control;
			this.Command1.CausesValidation = true;
			this.Command1.Enabled = true;
			this.Command1.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command1.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command1.TabStop = true;
			this.Command1.Name = "Command1";
			//
			//Move_Renamed
			//
			this.Move_Renamed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Move_Renamed.Text = "Move Frame";
			this.Move_Renamed.Size = new System.Drawing.Size(99, 17);
			this.Move_Renamed.Location = new System.Drawing.Point(278, 78);
			this.Move_Renamed.TabIndex = 10;
			this.Move_Renamed.BackColor = System.Drawing.SystemColors.Control;
			this.Move_Renamed.CausesValidation = true;
			this.Move_Renamed.Enabled = true;
			this.Move_Renamed.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Move_Renamed.Cursor = System.Windows.Forms.Cursors.Default;
			this.Move_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Move_Renamed.TabStop = true;
			this.Move_Renamed.Name = "Move_Renamed";
			//
			//MoveFrame
			//
			this.MoveFrame.AutoSize = false;
			this.MoveFrame.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			this.MoveFrame.Size = new System.Drawing.Size(67, 19);
			this.MoveFrame.Location = new System.Drawing.Point(210, 76);
			this.MoveFrame.TabIndex = 9;
			this.MoveFrame.Text = "50";
			this.MoveFrame.AcceptsReturn = true;
			this.MoveFrame.BackColor = System.Drawing.SystemColors.Window;
			this.MoveFrame.CausesValidation = true;
			this.MoveFrame.Enabled = true;
			this.MoveFrame.ForeColor = System.Drawing.SystemColors.WindowText;
			this.MoveFrame.HideSelection = true;
			this.MoveFrame.ReadOnly = false;
			this.MoveFrame.MaxLength = 0;
			this.MoveFrame.Cursor = System.Windows.Forms.Cursors.IBeam;
			this.MoveFrame.Multiline = false;
			this.MoveFrame.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.MoveFrame.ScrollBars = System.Windows.Forms.ScrollBars.None;
			this.MoveFrame.TabStop = true;
			this.MoveFrame.Visible = true;
			this.MoveFrame.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.MoveFrame.Name = "MoveFrame";
			//
			//RateValue
			//
			this.RateValue.AutoSize = false;
			this.RateValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			this.RateValue.Size = new System.Drawing.Size(67, 19);
			this.RateValue.Location = new System.Drawing.Point(210, 150);
			this.RateValue.TabIndex = 8;
			this.RateValue.Text = "120";
			this.RateValue.AcceptsReturn = true;
			this.RateValue.BackColor = System.Drawing.SystemColors.Window;
			this.RateValue.CausesValidation = true;
			this.RateValue.Enabled = true;
			this.RateValue.ForeColor = System.Drawing.SystemColors.WindowText;
			this.RateValue.HideSelection = true;
			this.RateValue.ReadOnly = false;
			this.RateValue.MaxLength = 0;
			this.RateValue.Cursor = System.Windows.Forms.Cursors.IBeam;
			this.RateValue.Multiline = false;
			this.RateValue.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.RateValue.ScrollBars = System.Windows.Forms.ScrollBars.None;
			this.RateValue.TabStop = true;
			this.RateValue.Visible = true;
			this.RateValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.RateValue.Name = "RateValue";
			//
			//Command7
			//
			this.Command7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command7.Text = "Set Rate";
			this.Command7.Size = new System.Drawing.Size(99, 17);
			this.Command7.Location = new System.Drawing.Point(278, 154);
			this.Command7.TabIndex = 7;
			this.Command7.BackColor = System.Drawing.SystemColors.Control;
			this.Command7.CausesValidation = true;
			this.Command7.Enabled = true;
			this.Command7.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command7.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command7.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command7.TabStop = true;
			this.Command7.Name = "Command7";
			//
			//Command8
			//
			this.Command8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command8.Text = "Set Volume";
			this.Command8.Size = new System.Drawing.Size(89, 17);
			this.Command8.Location = new System.Drawing.Point(98, 82);
			this.Command8.TabIndex = 6;
			this.Command8.BackColor = System.Drawing.SystemColors.Control;
			this.Command8.CausesValidation = true;
			this.Command8.Enabled = true;
			this.Command8.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command8.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command8.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command8.TabStop = true;
			this.Command8.Name = "Command8";
			//
			//VolRight
			//
			this.VolRight.AutoSize = false;
			this.VolRight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			this.VolRight.Size = new System.Drawing.Size(67, 19);
			this.VolRight.Location = new System.Drawing.Point(24, 105);
			this.VolRight.TabIndex = 5;
			this.VolRight.Text = "100";
			this.VolRight.AcceptsReturn = true;
			this.VolRight.BackColor = System.Drawing.SystemColors.Window;
			this.VolRight.CausesValidation = true;
			this.VolRight.Enabled = true;
			this.VolRight.ForeColor = System.Drawing.SystemColors.WindowText;
			this.VolRight.HideSelection = true;
			this.VolRight.ReadOnly = false;
			this.VolRight.MaxLength = 0;
			this.VolRight.Cursor = System.Windows.Forms.Cursors.IBeam;
			this.VolRight.Multiline = false;
			this.VolRight.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.VolRight.ScrollBars = System.Windows.Forms.ScrollBars.None;
			this.VolRight.TabStop = true;
			this.VolRight.Visible = true;
			this.VolRight.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.VolRight.Name = "VolRight";
			//
			//Command9
			//
			this.Command9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command9.Text = "Set Vol Right";
			this.Command9.Size = new System.Drawing.Size(89, 17);
			this.Command9.Location = new System.Drawing.Point(98, 106);
			this.Command9.TabIndex = 4;
			this.Command9.BackColor = System.Drawing.SystemColors.Control;
			this.Command9.CausesValidation = true;
			this.Command9.Enabled = true;
			this.Command9.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command9.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command9.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command9.TabStop = true;
			this.Command9.Name = "Command9";
			//
			//VolLeft
			//
			this.VolLeft.AutoSize = false;
			this.VolLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			this.VolLeft.Size = new System.Drawing.Size(67, 19);
			this.VolLeft.Location = new System.Drawing.Point(24, 130);
			this.VolLeft.TabIndex = 3;
			this.VolLeft.Text = "100";
			this.VolLeft.AcceptsReturn = true;
			this.VolLeft.BackColor = System.Drawing.SystemColors.Window;
			this.VolLeft.CausesValidation = true;
			this.VolLeft.Enabled = true;
			this.VolLeft.ForeColor = System.Drawing.SystemColors.WindowText;
			this.VolLeft.HideSelection = true;
			this.VolLeft.ReadOnly = false;
			this.VolLeft.MaxLength = 0;
			this.VolLeft.Cursor = System.Windows.Forms.Cursors.IBeam;
			this.VolLeft.Multiline = false;
			this.VolLeft.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.VolLeft.ScrollBars = System.Windows.Forms.ScrollBars.None;
			this.VolLeft.TabStop = true;
			this.VolLeft.Visible = true;
			this.VolLeft.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.VolLeft.Name = "VolLeft";
			//
			//Command10
			//
			this.Command10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			this.Command10.Text = "Set Vol Left";
			this.Command10.Size = new System.Drawing.Size(89, 17);
			this.Command10.Location = new System.Drawing.Point(98, 132);
			this.Command10.TabIndex = 2;
			this.Command10.BackColor = System.Drawing.SystemColors.Control;
			this.Command10.CausesValidation = true;
			this.Command10.Enabled = true;
			this.Command10.ForeColor = System.Drawing.SystemColors.ControlText;
			this.Command10.Cursor = System.Windows.Forms.Cursors.Default;
			this.Command10.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.Command10.TabStop = true;
			this.Command10.Name = "Command10";
			//
			//VolTxt
			//
			this.VolTxt.AutoSize = false;
			this.VolTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			this.VolTxt.Size = new System.Drawing.Size(67, 19);
			this.VolTxt.Location = new System.Drawing.Point(24, 80);
			this.VolTxt.TabIndex = 1;
			this.VolTxt.Text = "100";
			this.VolTxt.AcceptsReturn = true;
			this.VolTxt.BackColor = System.Drawing.SystemColors.Window;
			this.VolTxt.CausesValidation = true;
			this.VolTxt.Enabled = true;
			this.VolTxt.ForeColor = System.Drawing.SystemColors.WindowText;
			this.VolTxt.HideSelection = true;
			this.VolTxt.ReadOnly = false;
			this.VolTxt.MaxLength = 0;
			this.VolTxt.Cursor = System.Windows.Forms.Cursors.IBeam;
			this.VolTxt.Multiline = false;
			this.VolTxt.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.VolTxt.ScrollBars = System.Windows.Forms.ScrollBars.None;
			this.VolTxt.TabStop = true;
			this.VolTxt.Visible = true;
			this.VolTxt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
			this.VolTxt.Name = "VolTxt";
			//
			//LabProgress
			//
			this.LabProgress.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			this.LabProgress.BackColor = System.Drawing.Color.White;
			this.LabProgress.Text = "0";
			this.LabProgress.ForeColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(128));
			this.LabProgress.Size = new System.Drawing.Size(53, 15);
			this.LabProgress.Location = new System.Drawing.Point(26, 178);
			this.LabProgress.TabIndex = 25;
			this.LabProgress.Enabled = true;
			this.LabProgress.Cursor = System.Windows.Forms.Cursors.Default;
			this.LabProgress.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.LabProgress.UseMnemonic = true;
			this.LabProgress.Visible = true;
			this.LabProgress.AutoSize = false;
			this.LabProgress.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.LabProgress.Name = "LabProgress";
			//
			//_Label1_1
			//
			this._Label1_1.Text = "Progress  - Frame";
			this._Label1_1.ForeColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(192));
			this._Label1_1.Size = new System.Drawing.Size(93, 15);
			this._Label1_1.Location = new System.Drawing.Point(80, 178);
			this._Label1_1.TabIndex = 24;
			this._Label1_1.TextAlign = System.Drawing.ContentAlignment.TopLeft;
			this._Label1_1.BackColor = System.Drawing.Color.Transparent;
			this._Label1_1.Enabled = true;
			this._Label1_1.Cursor = System.Windows.Forms.Cursors.Default;
			this._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._Label1_1.UseMnemonic = true;
			this._Label1_1.Visible = true;
			this._Label1_1.AutoSize = false;
			this._Label1_1.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this._Label1_1.Name = "_Label1_1";
			//
			//LabMove
			//
			this.LabMove.TextAlign = System.Drawing.ContentAlignment.TopRight;
			this.LabMove.BackColor = System.Drawing.Color.White;
			this.LabMove.Text = "0";
			this.LabMove.ForeColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(128));
			this.LabMove.Size = new System.Drawing.Size(67, 15);
			this.LabMove.Location = new System.Drawing.Point(210, 98);
			this.LabMove.TabIndex = 23;
			this.LabMove.Enabled = true;
			this.LabMove.Cursor = System.Windows.Forms.Cursors.Default;
			this.LabMove.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.LabMove.UseMnemonic = true;
			this.LabMove.Visible = true;
			this.LabMove.AutoSize = false;
			this.LabMove.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.LabMove.Name = "LabMove";
			//
			//_Label1_2
			//
			this._Label1_2.Text = "Set Move Frame";
			this._Label1_2.ForeColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(192));
			this._Label1_2.Size = new System.Drawing.Size(95, 15);
			this._Label1_2.Location = new System.Drawing.Point(280, 98);
			this._Label1_2.TabIndex = 22;
			this._Label1_2.TextAlign = System.Drawing.ContentAlignment.TopLeft;
			this._Label1_2.BackColor = System.Drawing.Color.Transparent;
			this._Label1_2.Enabled = true;
			this._Label1_2.Cursor = System.Windows.Forms.Cursors.Default;
			this._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._Label1_2.UseMnemonic = true;
			this._Label1_2.Visible = true;
			this._Label1_2.AutoSize = false;
			this._Label1_2.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this._Label1_2.Name = "_Label1_2";
			//
			//LabCurrentFrame
			//
			this.LabCurrentFrame.TextAlign = System.Drawing.ContentAlignment.TopRight;
			this.LabCurrentFrame.BackColor = System.Drawing.Color.White;
			this.LabCurrentFrame.Text = "0";
			this.LabCurrentFrame.ForeColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(128));
			this.LabCurrentFrame.Size = new System.Drawing.Size(67, 15);
			this.LabCurrentFrame.Location = new System.Drawing.Point(210, 116);
			this.LabCurrentFrame.TabIndex = 21;
			this.LabCurrentFrame.Enabled = true;
			this.LabCurrentFrame.Cursor = System.Windows.Forms.Cursors.Default;
			this.LabCurrentFrame.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.LabCurrentFrame.UseMnemonic = true;
			this.LabCurrentFrame.Visible = true;
			this.LabCurrentFrame.AutoSize = false;
			this.LabCurrentFrame.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.LabCurrentFrame.Name = "LabCurrentFrame";
			//
			//_Label1_3
			//
			this._Label1_3.Text = "Current Frame";
			this._Label1_3.ForeColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(192));
			this._Label1_3.Size = new System.Drawing.Size(95, 15);
			this._Label1_3.Location = new System.Drawing.Point(280, 116);
			this._Label1_3.TabIndex = 20;
			this._Label1_3.TextAlign = System.Drawing.ContentAlignment.TopLeft;
			this._Label1_3.BackColor = System.Drawing.Color.Transparent;
			this._Label1_3.Enabled = true;
			this._Label1_3.Cursor = System.Windows.Forms.Cursors.Default;
			this._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._Label1_3.UseMnemonic = true;
			this._Label1_3.Visible = true;
			this._Label1_3.AutoSize = false;
			this._Label1_3.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this._Label1_3.Name = "_Label1_3";
			//
			//LabFrameSec
			//
			this.LabFrameSec.TextAlign = System.Drawing.ContentAlignment.TopRight;
			this.LabFrameSec.BackColor = System.Drawing.Color.White;
			this.LabFrameSec.Text = "0";
			this.LabFrameSec.ForeColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(128));
			this.LabFrameSec.Size = new System.Drawing.Size(67, 15);
			this.LabFrameSec.Location = new System.Drawing.Point(26, 218);
			this.LabFrameSec.TabIndex = 19;
			this.LabFrameSec.Enabled = true;
			this.LabFrameSec.Cursor = System.Windows.Forms.Cursors.Default;
			this.LabFrameSec.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.LabFrameSec.UseMnemonic = true;
			this.LabFrameSec.Visible = true;
			this.LabFrameSec.AutoSize = false;
			this.LabFrameSec.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.LabFrameSec.Name = "LabFrameSec";
			//
			//_Label1_5
			//
			this._Label1_5.Text = "Frame x Sec.";
			this._Label1_5.ForeColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(192));
			this._Label1_5.Size = new System.Drawing.Size(87, 15);
			this._Label1_5.Location = new System.Drawing.Point(94, 218);
			this._Label1_5.TabIndex = 18;
			this._Label1_5.TextAlign = System.Drawing.ContentAlignment.TopLeft;
			this._Label1_5.BackColor = System.Drawing.Color.Transparent;
			this._Label1_5.Enabled = true;
			this._Label1_5.Cursor = System.Windows.Forms.Cursors.Default;
			this._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._Label1_5.UseMnemonic = true;
			this._Label1_5.Visible = true;
			this._Label1_5.AutoSize = false;
			this._Label1_5.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this._Label1_5.Name = "_Label1_5";
			//
			//LabTotalTime
			//
			this.LabTotalTime.TextAlign = System.Drawing.ContentAlignment.TopRight;
			this.LabTotalTime.BackColor = System.Drawing.Color.White;
			this.LabTotalTime.Text = "0";
			this.LabTotalTime.ForeColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(128));
			this.LabTotalTime.Size = new System.Drawing.Size(67, 15);
			this.LabTotalTime.Location = new System.Drawing.Point(26, 236);
			this.LabTotalTime.TabIndex = 17;
			this.LabTotalTime.Enabled = true;
			this.LabTotalTime.Cursor = System.Windows.Forms.Cursors.Default;
			this.LabTotalTime.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.LabTotalTime.UseMnemonic = true;
			this.LabTotalTime.Visible = true;
			this.LabTotalTime.AutoSize = false;
			this.LabTotalTime.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.LabTotalTime.Name = "LabTotalTime";
			//
			//_Label1_6
			//
			this._Label1_6.Text = "Total Time";
			this._Label1_6.ForeColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(192));
			this._Label1_6.Size = new System.Drawing.Size(85, 15);
			this._Label1_6.Location = new System.Drawing.Point(96, 236);
			this._Label1_6.TabIndex = 16;
			this._Label1_6.TextAlign = System.Drawing.ContentAlignment.TopLeft;
			this._Label1_6.BackColor = System.Drawing.Color.Transparent;
			this._Label1_6.Enabled = true;
			this._Label1_6.Cursor = System.Windows.Forms.Cursors.Default;
			this._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._Label1_6.UseMnemonic = true;
			this._Label1_6.Visible = true;
			this._Label1_6.AutoSize = false;
			this._Label1_6.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this._Label1_6.Name = "_Label1_6";
			//
			//LabStatus
			//
			this.LabStatus.TextAlign = System.Drawing.ContentAlignment.TopCenter;
			this.LabStatus.BackColor = System.Drawing.Color.White;
			this.LabStatus.Text = "Player Status";
			this.LabStatus.ForeColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(128));
			this.LabStatus.Size = new System.Drawing.Size(155, 23);
			this.LabStatus.Location = new System.Drawing.Point(24, 272);
			this.LabStatus.TabIndex = 15;
			this.LabStatus.Enabled = true;
			this.LabStatus.Cursor = System.Windows.Forms.Cursors.Default;
			this.LabStatus.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.LabStatus.UseMnemonic = true;
			this.LabStatus.Visible = true;
			this.LabStatus.AutoSize = false;
			this.LabStatus.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.LabStatus.Name = "LabStatus";
			//
			//_Label1_7
			//
			this._Label1_7.Text = "Status Player";
			this._Label1_7.ForeColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(192));
			this._Label1_7.Size = new System.Drawing.Size(85, 15);
			this._Label1_7.Location = new System.Drawing.Point(208, 174);
			this._Label1_7.TabIndex = 14;
			this._Label1_7.TextAlign = System.Drawing.ContentAlignment.TopLeft;
			this._Label1_7.BackColor = System.Drawing.Color.Transparent;
			this._Label1_7.Enabled = true;
			this._Label1_7.Cursor = System.Windows.Forms.Cursors.Default;
			this._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._Label1_7.UseMnemonic = true;
			this._Label1_7.Visible = true;
			this._Label1_7.AutoSize = false;
			this._Label1_7.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this._Label1_7.Name = "_Label1_7";
			//
			//LabRate
			//
			this.LabRate.TextAlign = System.Drawing.ContentAlignment.TopRight;
			this.LabRate.BackColor = System.Drawing.Color.White;
			this.LabRate.Text = "0";
			this.LabRate.ForeColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(128));
			this.LabRate.Size = new System.Drawing.Size(67, 15);
			this.LabRate.Location = new System.Drawing.Point(26, 254);
			this.LabRate.TabIndex = 13;
			this.LabRate.Enabled = true;
			this.LabRate.Cursor = System.Windows.Forms.Cursors.Default;
			this.LabRate.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.LabRate.UseMnemonic = true;
			this.LabRate.Visible = true;
			this.LabRate.AutoSize = false;
			this.LabRate.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.LabRate.Name = "LabRate";
			//
			//_Label1_8
			//
			this._Label1_8.Text = "Current rate";
			this._Label1_8.ForeColor = System.Drawing.Color.FromArgb(Convert.ToInt32(0), Convert.ToInt32(0), Convert.ToInt32(192));
			this._Label1_8.Size = new System.Drawing.Size(85, 15);
			this._Label1_8.Location = new System.Drawing.Point(96, 254);
			this._Label1_8.TabIndex = 12;
			this._Label1_8.TextAlign = System.Drawing.ContentAlignment.TopLeft;
			this._Label1_8.BackColor = System.Drawing.Color.Transparent;
			this._Label1_8.Enabled = true;
			this._Label1_8.Cursor = System.Windows.Forms.Cursors.Default;
			this._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this._Label1_8.UseMnemonic = true;
			this._Label1_8.Visible = true;
			this._Label1_8.AutoSize = false;
			this._Label1_8.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this._Label1_8.Name = "_Label1_8";
			this.Controls.Add(Frame4);
			this.Controls.Add(Frame3);
			this.Controls.Add(Frame2);
			this.Controls.Add(Frame1);
			this.Frame4.Controls.Add(Frame5);
			this.Frame4.Controls.Add(Command21);
			this.Frame4.Controls.Add(Command22);
			this.Frame4.Controls.Add(Command23);
			this.Frame4.Controls.Add(Command24);
			this.Frame4.Controls.Add(Command25);
			this.Frame4.Controls.Add(Command26);
			this.Frame4.Controls.Add(Command27);
			this.Frame4.Controls.Add(Command28);
			this.Frame4.Controls.Add(Command29);
			this.Frame4.Controls.Add(Command30);
			this.Frame4.Controls.Add(Command31);
			this.Frame4.Controls.Add(Check2);
			this.Frame4.Controls.Add(SliderVol);
			this.Frame4.Controls.Add(SliderBal);
			this.Frame4.Controls.Add(_Label1_0);
			this.Frame4.Controls.Add(_Led_1);
			this.Frame4.Controls.Add(_Led_4);
			this.Frame4.Controls.Add(_Led_2);
			this.Frame4.Controls.Add(_Led_3);
			this.Frame4.Controls.Add(_Label1_9);
			this.Frame4.Controls.Add(_Label3_0);
			this.Frame4.Controls.Add(_Led_0);
			this.Frame4.Controls.Add(_Label3_3);
			this.Frame4.Controls.Add(_Label3_2);
			this.Frame4.Controls.Add(_Label3_1);
			this.Frame4.Controls.Add(_Label3_4);
			this.Frame5.Controls.Add(Picture1);
			this.Frame5.Controls.Add(Slider);
			this.Frame5.Controls.Add(_Slider1_0);
			this.Frame5.Controls.Add(_Slider1_1);
			this.Frame5.Controls.Add(_Slider1_2);
			this.Frame5.Controls.Add(_Slider1_3);
			this.Frame5.Controls.Add(_Slider1_4);
			this.Frame5.Controls.Add(_Slider1_5);
			this.Frame5.Controls.Add(_Slider1_6);
			this.Frame5.Controls.Add(_Slider1_7);
			this.Frame5.Controls.Add(_Slider1_8);
			this.Frame5.Controls.Add(_Slider1_9);
			this.Frame5.Controls.Add(_Slider1_10);
			this.Picture1.Controls.Add(TrackTime);
			this.Picture1.Controls.Add(LabelInfo);
			this.Frame3.Controls.Add(_Option1_900);
			this.Frame3.Controls.Add(_Option1_1);
			this.Frame3.Controls.Add(_Option1_2);
			this.Frame3.Controls.Add(_Option1_3);
			this.Frame3.Controls.Add(_Option1_4);
			this.Frame3.Controls.Add(Check1);
			this.Frame3.Controls.Add(_Option1_5);
			this.Frame3.Controls.Add(Command2);
			this.Frame3.Controls.Add(Command3);
			this.Frame3.Controls.Add(Command4);
			this.Frame3.Controls.Add(Command5);
			this.Frame3.Controls.Add(Command6);
			this.Frame3.Controls.Add(LabCurrentTime);
			this.Frame3.Controls.Add(_Label1_4);
			this.Frame3.Controls.Add(LabPlayer);
			this.Frame2.Controls.Add(Command20);
			this.Frame2.Controls.Add(Command19);
			this.Frame2.Controls.Add(Command18);
			this.Frame2.Controls.Add(Command17);
			this.Frame2.Controls.Add(Command16);
			this.Frame2.Controls.Add(Command15);
			this.Frame2.Controls.Add(Command14);
			this.Frame2.Controls.Add(Command13);
			this.Frame2.Controls.Add(Command11);
			this.Frame2.Controls.Add(Text1);
			this.Frame2.Controls.Add(List1);
			this.Frame2.Controls.Add(Command12);
			this.Frame1.Controls.Add(Command1);
			this.Frame1.Controls.Add(Move_Renamed);
			this.Frame1.Controls.Add(MoveFrame);
			this.Frame1.Controls.Add(RateValue);
			this.Frame1.Controls.Add(Command7);
			this.Frame1.Controls.Add(Command8);
			this.Frame1.Controls.Add(VolRight);
			this.Frame1.Controls.Add(Command9);
			this.Frame1.Controls.Add(VolLeft);
			this.Frame1.Controls.Add(Command10);
			this.Frame1.Controls.Add(VolTxt);
			this.Frame1.Controls.Add(LabProgress);
			this.Frame1.Controls.Add(_Label1_1);
			this.Frame1.Controls.Add(LabMove);
			this.Frame1.Controls.Add(_Label1_2);
			this.Frame1.Controls.Add(LabCurrentFrame);
			this.Frame1.Controls.Add(_Label1_3);
			this.Frame1.Controls.Add(LabFrameSec);
			this.Frame1.Controls.Add(_Label1_5);
			this.Frame1.Controls.Add(LabTotalTime);
			this.Frame1.Controls.Add(_Label1_6);
			this.Frame1.Controls.Add(LabStatus);
			this.Frame1.Controls.Add(_Label1_7);
			this.Frame1.Controls.Add(LabRate);
			this.Frame1.Controls.Add(_Label1_8);
			this.Label1.SetIndex(_Label1_0, ((short)0));
			this.Label1.SetIndex(_Label1_9, ((short)9));
			this.Label1.SetIndex(_Label1_4, ((short)4));
			this.Label1.SetIndex(_Label1_1, ((short)1));
			this.Label1.SetIndex(_Label1_2, ((short)2));
			this.Label1.SetIndex(_Label1_3, ((short)3));
			this.Label1.SetIndex(_Label1_5, ((short)5));
			this.Label1.SetIndex(_Label1_6, ((short)6));
			this.Label1.SetIndex(_Label1_7, ((short)7));
			this.Label1.SetIndex(_Label1_8, ((short)8));
			this.Label3.SetIndex(_Label3_0, ((short)0));
			this.Label3.SetIndex(_Label3_3, ((short)3));
			this.Label3.SetIndex(_Label3_2, ((short)2));
			this.Label3.SetIndex(_Label3_1, ((short)1));
			this.Label3.SetIndex(_Label3_4, ((short)4));
			this.Led.SetIndex(_Led_1, ((short)1));
			this.Led.SetIndex(_Led_4, ((short)4));
			this.Led.SetIndex(_Led_2, ((short)2));
			this.Led.SetIndex(_Led_3, ((short)3));
			this.Led.SetIndex(_Led_0, ((short)0));
			this.Option1.SetIndex(_Option1_900, ((short)900));
			this.Option1.SetIndex(_Option1_1, ((short)1));
			this.Option1.SetIndex(_Option1_2, ((short)2));
			this.Option1.SetIndex(_Option1_3, ((short)3));
			this.Option1.SetIndex(_Option1_4, ((short)4));
			this.Option1.SetIndex(_Option1_5, ((short)5));
			this.Slider1.SetIndex(_Slider1_0, ((short)0));
			this.Slider1.SetIndex(_Slider1_1, ((short)1));
			this.Slider1.SetIndex(_Slider1_2, ((short)2));
			this.Slider1.SetIndex(_Slider1_3, ((short)3));
			this.Slider1.SetIndex(_Slider1_4, ((short)4));
			this.Slider1.SetIndex(_Slider1_5, ((short)5));
			this.Slider1.SetIndex(_Slider1_6, ((short)6));
			this.Slider1.SetIndex(_Slider1_7, ((short)7));
			this.Slider1.SetIndex(_Slider1_8, ((short)8));
			this.Slider1.SetIndex(_Slider1_9, ((short)9));
			this.Slider1.SetIndex(_Slider1_10, ((short)10));
			((System.ComponentModel.ISupportInitialize)this.Slider1).EndInit();
			((System.ComponentModel.ISupportInitialize)this.Option1).EndInit();
			((System.ComponentModel.ISupportInitialize)this.Led).EndInit();
			((System.ComponentModel.ISupportInitialize)this.Label3).EndInit();
			((System.ComponentModel.ISupportInitialize)this.Label1).EndInit();
			((System.ComponentModel.ISupportInitialize)this.SliderBal).EndInit();
			((System.ComponentModel.ISupportInitialize)this.SliderVol).EndInit();
			((System.ComponentModel.ISupportInitialize)this._Slider1_10).EndInit();
			((System.ComponentModel.ISupportInitialize)this._Slider1_9).EndInit();
			((System.ComponentModel.ISupportInitialize)this._Slider1_8).EndInit();
			((System.ComponentModel.ISupportInitialize)this._Slider1_7).EndInit();
			((System.ComponentModel.ISupportInitialize)this._Slider1_6).EndInit();
			((System.ComponentModel.ISupportInitialize)this._Slider1_5).EndInit();
			((System.ComponentModel.ISupportInitialize)this._Slider1_4).EndInit();
			((System.ComponentModel.ISupportInitialize)this._Slider1_3).EndInit();
			((System.ComponentModel.ISupportInitialize)this._Slider1_2).EndInit();
			((System.ComponentModel.ISupportInitialize)this._Slider1_1).EndInit();
			((System.ComponentModel.ISupportInitialize)this._Slider1_0).EndInit();
			((System.ComponentModel.ISupportInitialize)this.Slider).EndInit();
			this.Frame4.ResumeLayout(false);
			this.Frame5.ResumeLayout(false);
			this.Picture1.ResumeLayout(false);
			this.Frame3.ResumeLayout(false);
			this.Frame2.ResumeLayout(false);
			this.Frame1.ResumeLayout(false);
			this.ResumeLayout(false);
			this.PerformLayout();
		}
	}
}
