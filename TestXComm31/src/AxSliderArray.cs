using System;
using System.ComponentModel;
using AxComctlLib;
using Microsoft.VisualBasic.Compatibility.VB6;

namespace AxSliderArray
{
	// The control array of AxComctlLib.AxSlider controls, as the upgrade generates one for an array
	// of ActiveX controls: the sliders' ClickEvent comes out with the slider as sender.
	public class AxSliderArray : BaseControlArray<AxSlider>
	{
		public delegate void ClickEventEventHandler(object sender, EventArgs e);

		public event ClickEventEventHandler ClickEvent;

		public AxSliderArray() { }
		public AxSliderArray(IContainer Container) : base(Container) { }

		protected override void HookUpEvents(AxSlider o)
		{
			o.ClickEvent += (sender, e) => ClickEvent?.Invoke(sender, e);
		}
	}
}
