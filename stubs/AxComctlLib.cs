// Stand-in for AxComctlLib.AxSlider, the wrapper of the Windows common-controls slider (an ActiveX
// control, which cannot run here): a TrackBar with the members TestXComm31's Player uses.
// The slider's designed settings (its OcxState) are not to be had; its range is 0 to 255, the
// one-byte values that the player's messages carry, until the program sets Max, and it keeps the
// size the form gives it.
using System;
using System.Windows.Forms;

namespace AxComctlLib
{
	public class AxSlider : TrackBar
	{
		public event EventHandler ClickEvent;
		public event ISliderEvents_MouseUpEventHandler MouseUpEvent;

		public AxSlider()
		{
			Maximum = 255;
			AutoSize = false;
			Click += (sender, e) => ClickEvent?.Invoke(this, e);
			MouseUp += (sender, e) => MouseUpEvent?.Invoke(this, new ISliderEvents_MouseUpEvent(e.X, e.Y));
		}

		public AxHost.State OcxState { get; set; }

		public int Max
		{
			get { return Maximum; }
			set { Maximum = value; }
		}
	}

	public delegate void ISliderEvents_MouseUpEventHandler(object sender, ISliderEvents_MouseUpEvent e);

	public class ISliderEvents_MouseUpEvent
	{
		public int x;
		public int y;

		public ISliderEvents_MouseUpEvent(int x, int y)
		{
			this.x = x;
			this.y = y;
		}
	}
}
