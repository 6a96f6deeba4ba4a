/*
 * Drives one multimedia player through Form1's XComm1 control: each handler sends a command word,
 * a player number and server 1 to MultimediaPlayer, some with a text value as well. Id_Player is
 * set from the Option1 buttons at load and whenever the selection changes, and it picks the
 * player. Form1 is reached through its default instance, so it is created anew if it was closed.
 * Slider clicks and scrolls set the shared Module1.Pausa flag, and mouse-up or mouse movement
 * clears it. A timer can relay PLC outputs to player commands.
 */
using System;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.Compatibility.VB6;
using AxDrive_Xcomm;
using AxComctlLib;
using System.Windows.Forms;

namespace TestXComm31;

internal partial class Player : Form
{
	private void Command1_Click(object eventSender, EventArgs eventArgs)
	{
		// Id_Player goes through a string and Val into a fresh short, so the control gets a copy
		// and any change it makes to the ref argument stays local. srv is a local for the same
		// reason.
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		// Text1 is trimmed before sending, so leading or trailing blanks never reach the OPEN
		// command.
		string value = Strings.Trim(Text1.Text);
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("OPEN", ref id, ref srv, ref value);
	}

	private void Command11_Click(object eventSender, EventArgs eventArgs)
	{
		// OPEN from this button goes out only while player 5 is selected; for any other player the
		// click does nothing.
		if (Conversion.Val(Conversions.ToString(Id_Player)) == 5.0)
		{
			short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
			short srv = 1;
			string value = Strings.Trim(Text1.Text);
			My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("OPEN", ref id, ref srv, ref value);
		}
	}

	private void Command12_Click(object eventSender, EventArgs eventArgs)
	{
		// TIME_TRACK likewise goes out only for player 5.
		if (Conversion.Val(Conversions.ToString(Id_Player)) == 5.0)
		{
			short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
			short srv = 1;
			My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("TIME_TRACK", ref id, ref srv);
		}
	}

	private void Command13_Click(object eventSender, EventArgs eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("EJECT_CD", ref id, ref srv);
	}

	private void Command14_Click(object eventSender, EventArgs eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("CLOSE_CD", ref id, ref srv);
	}

	private void Command15_Click(object eventSender, EventArgs eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("GET_TRACK", ref id, ref srv);
	}

	private void Command16_Click(object eventSender, EventArgs eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("IS_PLAY", ref id, ref srv);
	}

	private void Command17_Click(object eventSender, EventArgs eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("IS_PRESENT", ref id, ref srv);
	}

	private void Command18_Click(object eventSender, EventArgs eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("GET_STATUS", ref id, ref srv);
	}

	private void Command19_Click(object eventSender, EventArgs eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("GET_CD_ID", ref id, ref srv);
	}

	private void Command2_Click(object eventSender, EventArgs eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("PLAY", ref id, ref srv);
	}

	private void Command20_Click(object eventSender, EventArgs eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("GET_CD_LEN", ref id, ref srv);
	}

	private void Command21_Click(object eventSender, EventArgs eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("PREV_TRACK", ref id, ref srv);
	}

	private void Command22_Click(object eventSender, EventArgs eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("NEXT_TRACK", ref id, ref srv);
	}

	private void Command23_Click(object eventSender, EventArgs eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("LOAD_WAMP", ref id, ref srv);
	}

	private void Command24_Click(object eventSender, EventArgs eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("VISIBLE", ref id, ref srv);
	}

	private void Command25_Click(object eventSender, EventArgs eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("EXIT", ref id, ref srv);
	}

	private void Command26_Click(object eventSender, EventArgs eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("REPEAT", ref id, ref srv);
	}

	private void Command27_Click(object eventSender, EventArgs eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("RANDOM", ref id, ref srv);
	}

	private void Command28_Click(object eventSender, EventArgs eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("EQ_ON", ref id, ref srv);
	}

	private void Command29_Click(object eventSender, EventArgs eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("EQ_AUTO", ref id, ref srv);
	}

	private void Command3_Click(object eventSender, EventArgs eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("RESUME", ref id, ref srv);
	}

	private void Command30_Click(object eventSender, EventArgs eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("LOAD_LIST", ref id, ref srv);
	}

	private void Command31_Click(object eventSender, EventArgs eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("READ_EQ", ref id, ref srv);
	}

	private void Command4_Click(object eventSender, EventArgs eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("STOP", ref id, ref srv);
	}

	private void Command5_Click(object eventSender, EventArgs eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("CLOSE", ref id, ref srv);
	}

	private void Command6_Click(object eventSender, EventArgs eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("PAUSE", ref id, ref srv);
	}

	private void Command7_Click(object eventSender, EventArgs eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		// The value travels by ref and is written back, so RateValue shows whatever the control
		// leaves in it; the volume and MOVE buttons use the same round trip.
		string value = RateValue.Text;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("RATE", ref id, ref srv, ref value);
		RateValue.Text = value;
	}

	private void Command8_Click(object eventSender, EventArgs eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		string value = VolTxt.Text;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("VOL", ref id, ref srv, ref value);
		VolTxt.Text = value;
	}

	private void Command9_Click(object eventSender, EventArgs eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		string value = VolRight.Text;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("VOL_RIGHT", ref id, ref srv, ref value);
		VolRight.Text = value;
	}

	private void Command10_Click(object eventSender, EventArgs eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		string value = VolLeft.Text;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("VOL_LEFT", ref id, ref srv, ref value);
		VolLeft.Text = value;
	}

	private void Player_Load(object eventSender, EventArgs eventArgs)
	{
		// Position is given in twips and converted to pixels; at 96 dpi, 15 twips a pixel, 5000
		// becomes 333 and 2000 becomes 133 after rounding.
		Top = (int)Math.Round(Support.TwipsToPixelsY(5000.0));
		Left = (int)Math.Round(Support.TwipsToPixelsX(2000.0));
		string file = "boot.dat";
		string section = "Root";
		string key = "Sys";
		string defaultValue = "*";
		// IntSyswin is called with 3 and, by ref, boot.dat, section Root, key Sys and "*", and its
		// result is kept in ABS_Root.
		ABS_Root = My.MyProject.Forms.Form1.XComm1.IntSyswin(3, ref file, ref section, ref key, ref defaultValue);
		// Buttons 1 to 5 are checked in turn and 900 last, so if more than one were checked the
		// last one found wins; if none is checked, Id_Player keeps its previous value.
		for (short player = 1; player <= 5; player++)
		{
			if (Option1[player].Checked)
			{
				Id_Player = player;
			}
		}
		if (Option1[900].Checked)
		{
			Id_Player = 900;
		}
		short srv = 1;
		// Here Id_Player itself is passed by ref, so a change the control makes to that argument
		// lands in the field.
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("GET_VOL", ref Id_Player, ref srv);
		// srv is reset to 1 before each call because the previous call may have changed it through
		// the ref.
		srv = 1;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("GET_AUTO_REPLY", ref Id_Player, ref srv);
		srv = 1;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("READ_EQ", ref Id_Player, ref srv);
	}

	private void List1_SelectedIndexChanged(object eventSender, EventArgs eventArgs)
	{
		string item = List1.Text;
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		// The first three characters of the item are read as a number and padded to two digits,
		// then the zero time fields are added: "07 Intro" gives "07:00:00:00", "123 X" gives
		// "123:00:00:00", and an item with no leading digits gives "00:00:00:00".
		string value = Support.Format(Conversion.Val(Strings.Mid(item, 1, 3)), "00", Constants.vbSunday, Constants.vbFirstJan1) + ":00:00:00";
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("SET_TRACK", ref id, ref srv, ref value);
	}

	private void Move_Renamed_Click(object eventSender, EventArgs eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		string value = MoveFrame.Text;
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("MOVE", ref id, ref srv, ref value);
		MoveFrame.Text = value;
	}

	private void Option1_CheckedChanged(object eventSender, EventArgs eventArgs)
	{
		// CheckedChanged fires both for the button losing its check and for the one gaining it, so
		// only the newly checked button's event goes further.
		if (Conversions.ToBoolean(NewLateBinding.LateGet(eventSender, null, "Checked", new object[0], null, null, null)))
		{
			short index = Option1.GetIndex((RadioButton)eventSender);
			// The selected player is found by scanning buttons 1 to 5 and then 900, not from the
			// sender's index; GET_VOL goes out for whichever button is checked.
			for (short player = 1; player <= 5; player++)
			{
				if (Option1[player].Checked)
				{
					Id_Player = player;
					short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
					short srv = 1;
					My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("GET_VOL", ref id, ref srv);
				}
			}
			if (Option1[900].Checked)
			{
				Id_Player = 900;
				short id = 900;
				short srv = 1;
				My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("GET_VOL", ref id, ref srv);
			}
		}
	}

	private void Check1_CheckStateChanged(object eventSender, EventArgs eventArgs)
	{
		// Checked sends "1"; Unchecked and Indeterminate both send "0".
		if (Check1.CheckState == CheckState.Checked)
		{
			short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
			short srv = 1;
			string value = "1";
			My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("AUTO_REPLY", ref id, ref srv, ref value);
		}
		else
		{
			short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
			short srv = 1;
			string value = "0";
			My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("AUTO_REPLY", ref id, ref srv, ref value);
		}
	}

	private void Slider_ClickEvent(object eventSender, EventArgs eventArgs)
	{
		// Clicking the position slider sets the shared pause flag. It stays set until mouse-up on
		// the slider or a mouse move over the form clears it.
		Module1.Pausa = true;
	}

	private void Slider_MouseUpEvent(object eventSender, ISliderEvents_MouseUpEvent eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		// The slider value is sent as trimmed decimal text, and the flag is cleared only after
		// SET_SG_POS has gone out.
		string value = Strings.Trim(Conversions.ToString(Slider.Value));
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("SET_SG_POS", ref id, ref srv, ref value);
		Module1.Pausa = false;
	}

	private void Slider_Scroll(object eventSender, EventArgs eventArgs)
	{
		// Builds "Position : a / b [p%]" from Module1.FormatTime of the value and the maximum; the
		// checked casts throw OverflowException above 32767. Str puts a leading space before a
		// non-negative number and Mid from 2 drops it: value 30 of max 120 gives Int(25.0), then "
		// 25", then "25".
		LabelInfo.Text = "Position : " + Module1.FormatTime(checked((short)Slider.Value)) + " / " + Module1.FormatTime(checked((short)Slider.Max)) + " [" + Strings.Mid(Conversion.Str(Conversion.Int((double)Slider.Value / (double)Slider.Max * 100.0)), 2) + "%]";
		Module1.Pausa = true;
	}

	private void SliderVol_ClickEvent(object eventSender, EventArgs eventArgs)
	{
		Module1.Pausa = true;
	}

	private void SliderVol_MouseUpEvent(object eventSender, ISliderEvents_MouseUpEvent eventArgs)
	{
		// Unlike the position slider, this clears the flag before the SET_VOL call rather than
		// after it.
		Module1.Pausa = false;
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		string value = Strings.Trim(Conversions.ToString(SliderVol.Value));
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("SET_VOL", ref id, ref srv, ref value);
	}

	private void SliderVol_Scroll(object eventSender, EventArgs eventArgs)
	{
		// The volume label updates while dragging, but SET_VOL is sent only on mouse-up.
		LabelInfo.Text = "VOLUME: " + Strings.Trim(Conversions.ToString(SliderVol.Value));
		Module1.Pausa = true;
	}

	// The eleven equalizer bands go out in the layout READ_EQ brings them back (PlayerMsg 101):
	// two hex digits a band, band 0 first.
	private void Slider1_ClickEvent(object eventSender, EventArgs eventArgs)
	{
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		string value = "";
		for (short band = 0; band <= 10; band++)
		{
			// Each band becomes two hex digits: 5 gives "05" and 200 gives "C8". Values above 255
			// keep only their last two digits, so 256 gives "00". Eleven bands make a 22-character
			// string.
			value += Strings.Right("0" + Conversion.Hex(Slider1[band].Value), 2);
		}
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("SET_EQ", ref id, ref srv, ref value);
	}

	private void SliderBal_Scroll(object eventSender, EventArgs eventArgs)
	{
		// SET_BAL goes out on every scroll step, not only on release.
		Module1.Pausa = true;
		short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
		short srv = 1;
		string value = Strings.Trim(Conversions.ToString(SliderBal.Value));
		My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("SET_BAL", ref id, ref srv, ref value);
		// Maps the slider around a centre of 127 to a percentage, flooring toward negative
		// infinity: 127 gives 0, 200 gives 57, 0 gives -100 and 100 gives -22.
		short percent = (short)Math.Round(Conversion.Int((SliderBal.Value - 127.0) / 1.27));
		string position;
		if (percent == 0)
		{
			position = "   CENTER";
		}
		else if (percent < 0)
		{
			// The magnitude is right-aligned in three characters, so -22 shows as " 22% LEFT" and
			// -100 as "100% LEFT".
			position = Strings.Right("   " + Conversions.ToString(Math.Abs(percent)), 3) + "% LEFT";
		}
		else
		{
			position = Strings.Right("   " + Conversions.ToString(percent), 3) + "% RIGHT";
		}
		LabelInfo.Text = "BALANCE:" + position;
	}

	private void Player_MouseMove(object eventSender, MouseEventArgs eventArgs)
	{
        // Any mouse movement over the form clears the pause flag that slider clicks and scrolls
        // set.
        Module1.Pausa = false;
	}

	private void Timer1_Tick(object eventSender, EventArgs eventArgs)
	{
		// Runs only while Check2 is not Unchecked, so Indeterminate also turns the polling on.
		if (Check2.CheckState != CheckState.Unchecked)
		{
			short ind = 1;
			short plcSrv = 1;
			// PLC outputs 521 to 524 are polled on every tick, each by its number as text. A true
			// output sends PLAY, STOP, PREV_TRACK or NEXT_TRACK, and several can fire in the same
			// tick, in that order.
			if (My.MyProject.Forms.Form1.XComm1.PLC_OUT(Conversions.ToString(521), ref ind, ref plcSrv))
			{
				short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
				short srv = 1;
				My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("PLAY", ref id, ref srv);
			}
			// ind and plcSrv are reset because PLC_OUT takes them by ref and may have changed
			// them.
			ind = 1;
			plcSrv = 1;
			if (My.MyProject.Forms.Form1.XComm1.PLC_OUT(Conversions.ToString(522), ref ind, ref plcSrv))
			{
				short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
				short srv = 1;
				My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("STOP", ref id, ref srv);
			}
			ind = 1;
			plcSrv = 1;
			if (My.MyProject.Forms.Form1.XComm1.PLC_OUT(Conversions.ToString(523), ref ind, ref plcSrv))
			{
				short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
				short srv = 1;
				My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("PREV_TRACK", ref id, ref srv);
			}
			ind = 1;
			plcSrv = 1;
			if (My.MyProject.Forms.Form1.XComm1.PLC_OUT(Conversions.ToString(524), ref ind, ref plcSrv))
			{
				short id = (short)Math.Round(Conversion.Val(Conversions.ToString(Id_Player)));
				short srv = 1;
				My.MyProject.Forms.Form1.XComm1.MultimediaPlayer("NEXT_TRACK", ref id, ref srv);
			}
		}
	}
}
