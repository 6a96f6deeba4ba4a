using System;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.Windows.Forms;
using AxDrive_Xcomm;
using System.Runtime.CompilerServices;

namespace TestXComm31
{
	partial class Form2 : System.Windows.Forms.Form
	{
		private void Timer5_Tick(System.Object eventSender, System.EventArgs eventArgs)
		{
			object b = default;
			Array c = Array.CreateInstance(typeof(object), 201);
			object sng = null;
			if (Check8.CheckState != 0)
			{
				short e;
				short k;
				short m;
				string n;
				string o;
				bool loopActive = ObjectFlowControl.ForLoopControl.ForLoopInitObj(b, 1, 35, 1, ref sng, ref b);
				while (loopActive)
				{
					TestXComm31.My.MyProject.Forms.Form1.XComm1.CallFilter(20);
					e = 1;
					k = 1;
					m = 1;
					c.SetValue(TestXComm31.My.MyProject.Forms.Form1.XComm1.DTHP(Conversions.ToString(Operators.AddObject(2000, b)), ref e, ref k, ref m), Conversions.ToInteger(b));
					m = 1;
					k = 1;
					n = Conversions.ToString(1);
					o = "pippo";
					TestXComm31.My.MyProject.Forms.Form1.XComm1.WR(Conversions.ToString(Operators.AddObject(0, b)), ref m, ref k, ref n, ref o);
					m = 1;
					k = 1;
					o = Conversions.ToString(1);
					n = "pippo";
					TestXComm31.My.MyProject.Forms.Form1.XComm1.WL(Conversions.ToString(Operators.AddObject(0, b)), ref m, ref k, ref o, ref n);
					m = 1;
					k = 1;
					o = Conversions.ToString(1);
					n = "pippo";
					TestXComm31.My.MyProject.Forms.Form1.XComm1.WY(Conversions.ToString(Operators.AddObject(0, b)), ref m, ref k, ref o, ref n);
					m = 1;
					k = 1;
					e = 1;
					o = Strings.Trim(b.ToString());
					n = "pippo";
					TestXComm31.My.MyProject.Forms.Form1.XComm1.DTHP(Conversions.ToString(Operators.AddObject(2000, b)), ref m, ref k, ref e, ref o, ref n);
					loopActive = ObjectFlowControl.ForLoopControl.ForNextCheckObj(b, sng, ref b);
				}
			}
		}
	}
}
