/*
 * Runs a stress burst from Form2's Timer5 against the shared AxXComm control on Form1's default
 * instance. While Check8 is not unchecked, each tick loops an object-typed index from 1 to 35. For
 * each index it reads DTHP at 2000 plus the index, writes "1" through WR, WL and WY at the index
 * itself, and writes the index back to DTHP.
 */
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
			object index = default;
			// values has 201 slots; the loop below writes slots 1 to 35.
			Array values = Array.CreateInstance(typeof(object), 201);
			object loopState = null;
			if (Check8.CheckState != CheckState.Unchecked)
			{
				short optA;
				short optB;
				short optC;
				string textA;
				string textB;
				// index starts as null. ForLoopInitObj sets it to 1 and, together with
				// ForNextCheckObj, steps it by 1 up to 35, so the body runs 35 times per tick.
				bool loopActive = ObjectFlowControl.ForLoopControl.ForLoopInitObj(index, 1, 35, 1, ref loopState, ref index);
				while (loopActive)
				{
					TestXComm31.My.MyProject.Forms.Form1.XComm1.CallFilter(20);
					optA = 1;
					optB = 1;
					optC = 1;
					// For index 7, AddObject gives 2000 + 7, sent as address "2007". The
					// four-argument DTHP result is stored in values slot 7, and the later
					// six-argument DTHP call writes "7" to that same address.
					values.SetValue(TestXComm31.My.MyProject.Forms.Form1.XComm1.DTHP(Conversions.ToString(Operators.AddObject(2000, index)), ref optA, ref optB, ref optC), Conversions.ToInteger(index));
					optC = 1;
					optB = 1;
					textA = Conversions.ToString(1);
					textB = "pippo";
					TestXComm31.My.MyProject.Forms.Form1.XComm1.WR(Conversions.ToString(Operators.AddObject(0, index)), ref optC, ref optB, ref textA, ref textB);
					optC = 1;
					optB = 1;
					textB = Conversions.ToString(1);
					textA = "pippo";
					TestXComm31.My.MyProject.Forms.Form1.XComm1.WL(Conversions.ToString(Operators.AddObject(0, index)), ref optC, ref optB, ref textB, ref textA);
					optC = 1;
					optB = 1;
					textB = Conversions.ToString(1);
					textA = "pippo";
					TestXComm31.My.MyProject.Forms.Form1.XComm1.WY(Conversions.ToString(Operators.AddObject(0, index)), ref optC, ref optB, ref textB, ref textA);
					optC = 1;
					optB = 1;
					optA = 1;
					textB = Strings.Trim(index.ToString());
					textA = "pippo";
					TestXComm31.My.MyProject.Forms.Form1.XComm1.DTHP(Conversions.ToString(Operators.AddObject(2000, index)), ref optC, ref optB, ref optA, ref textB, ref textA);
					loopActive = ObjectFlowControl.ForLoopControl.ForNextCheckObj(index, loopState, ref index);
				}
			}
		}
	}
}
