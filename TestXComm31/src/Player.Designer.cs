using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace TestXComm31
{
	internal partial class Player : System.Windows.Forms.Form
	{
		public virtual global::Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray Option1
		{
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Option1;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				if (_Option1 != null)
				{
					_Option1.CheckedChanged -= Option1_CheckedChanged;
				}
				_Option1 = value;
				if (_Option1 != null)
				{
					_Option1.CheckedChanged += Option1_CheckedChanged;
				}
			}
		}

		public virtual global::AxSliderArray.AxSliderArray Slider1
		{
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Slider1;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				global::AxSliderArray.AxSliderArray.ClickEventEventHandler
					ClickEventEventHandler = Slider1_ClickEvent;
				if (_Slider1 != null)
				{
					_Slider1.ClickEvent -= ClickEventEventHandler;
				}

				_Slider1 = value;
				if (_Slider1 != null)
				{
					_Slider1.ClickEvent += ClickEventEventHandler;
				}
			}
		}
	}
}
