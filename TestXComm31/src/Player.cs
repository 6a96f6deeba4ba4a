/*
 * Holds the control fields and property wrappers of the Player form, a partial Windows Forms
 * class. The constructor subscribes the form's Load and MouseMove handlers, records the new
 * instance in a static list of weak references, and only then calls InitializeComponent. Setters
 * for Slider, SliderVol, SliderBal, Timer1 and the Command21 to Command31 buttons move event
 * subscriptions from the old control to the new one, so a control's handlers are wired at the
 * moment it is assigned to its property. Every property setter is marked Synchronized, so each
 * assignment locks on the form instance while reads take no lock. Dispose releases the components
 * container, then lets the base form release itself.
 */
#pragma warning disable IDE1006
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.Compatibility.VB6;
using System.Windows.Forms;
using AxComctlLib;
using AxSliderArray;

namespace TestXComm31
{
[Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
	internal partial class Player : System.Windows.Forms.Form
	{

		/// <summary>
		/// Public short field that callers outside the form can read or write directly; assigning
		/// it runs no code and takes no lock.
		/// </summary>
		public short Id_Player;
		private string ABS_Root;
		
		/// <summary>
		/// Constant 24 of type short. Because it is const, the value is copied into every place
		/// that uses it at compile time, so changing it means recompiling all code that refers to
		/// it.
		/// </summary>
		private const short TrackLen = 24;
		/// <summary>
		/// Static, so one list is shared by every Player instance. It holds WeakReference objects
		/// rather than the forms themselves, so a closed form can still be garbage collected. The
		/// shown code only ever adds to it, so its count grows by one for each form constructed.
		/// </summary>
		private static ArrayList __ENCList = new ArrayList();
		
		[System.Diagnostics.DebuggerNonUserCode()]
		public Player()
		{
			// Subscribing before InitializeComponent is harmless here: Load fires later, when the
			// form is first about to be shown, by which time InitializeComponent has already run.
			MouseMove += Player_MouseMove;
			Load += Player_Load;
			// The list is static and ArrayList is not thread-safe, so forms built on different
			// threads at the same time could corrupt it. Each Add is done while holding the list
			// itself as the lock.
			lock (__ENCList)
				__ENCList.Add(new WeakReference(this));
			//This call is required by the Windows Form Designer.
			InitializeComponent();
		}
		
		//Form overrides dispose to clean up the component list.
		[System.Diagnostics.DebuggerNonUserCode()]
		protected override void Dispose(bool Disposing)
		{
			// Disposing is true when Dispose is called explicitly and false on the finalizer path.
			// Managed components may already be finalized on that path, so they are only touched
			// when it is true.
			if (Disposing)
			{
				// The null check covers a form that never created its components container, where
				// calling Dispose would otherwise throw a NullReferenceException.
				if (components != null)
				{
					components.Dispose();
				}
			}
			// Runs on both paths, so the underlying window and the child controls are still
			// released when Disposing is false.
			base.Dispose(Disposing);
		}
		
		/// <summary>
		/// Container whose Dispose, called from this form's Dispose, disposes every component that
		/// was added to it.
		/// </summary>
		private System.ComponentModel.IContainer components;
		public System.Windows.Forms.ToolTip ToolTip1;
		private System.Windows.Forms.Label _TrackTime;
		
		/// <summary>
		/// Plain wrapper with no handler wiring. Assigning it takes the instance lock because of
		/// Synchronized, while reading it does not, so a read on another thread is not ordered with
		/// an assignment.
		/// </summary>
		public virtual System.Windows.Forms.Label TrackTime
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _TrackTime;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_TrackTime = value;
			}
		}
		private System.Windows.Forms.Label _LabelInfo;
		
		public virtual System.Windows.Forms.Label LabelInfo
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LabelInfo;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_LabelInfo = value;
			}
		}
		private System.Windows.Forms.Panel _Picture1;
		
		public virtual System.Windows.Forms.Panel Picture1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Picture1;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_Picture1 = value;
			}
		}
		private AxComctlLib.AxSlider _Slider;
		
		/// <summary>
		/// Unlike the numbered sliders, this setter keeps three handlers attached to whichever
		/// slider is current.
		/// </summary>
		public virtual AxComctlLib.AxSlider Slider
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Slider;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				// The old slider's handlers are detached before the field is overwritten. Without
				// this, a replaced slider would keep calling this form's handlers. Assigning null
				// only detaches.
				if (_Slider != null)
				{
					_Slider.MouseUpEvent -= Slider_MouseUpEvent;
					_Slider.ClickEvent -= Slider_ClickEvent;
					_Slider.Scroll -= Slider_Scroll;
				}
				_Slider = value;
				// Assigning the same slider twice first removes and then re-adds each handler. It
				// therefore ends with exactly one subscription per event, not two.
				if (_Slider != null)
				{
					_Slider.MouseUpEvent += Slider_MouseUpEvent;
					_Slider.ClickEvent += Slider_ClickEvent;
					_Slider.Scroll += Slider_Scroll;
				}
			}
		}
		private AxComctlLib.AxSlider __Slider1_0;
		
		/// <summary>
		/// This setter only stores the control and attaches no handlers. The same holds for
		/// _Slider1_1 through _Slider1_10 below.
		/// </summary>
		public virtual AxComctlLib.AxSlider _Slider1_0
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Slider1_0;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				__Slider1_0 = value;
			}
		}
		private AxComctlLib.AxSlider __Slider1_1;
		
		public virtual AxComctlLib.AxSlider _Slider1_1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Slider1_1;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				__Slider1_1 = value;
			}
		}
		private AxComctlLib.AxSlider __Slider1_2;
		
		public virtual AxComctlLib.AxSlider _Slider1_2
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Slider1_2;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				__Slider1_2 = value;
			}
		}
		private AxComctlLib.AxSlider __Slider1_3;
		
		public virtual AxComctlLib.AxSlider _Slider1_3
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Slider1_3;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				__Slider1_3 = value;
			}
		}
		private AxComctlLib.AxSlider __Slider1_4;
		
		public virtual AxComctlLib.AxSlider _Slider1_4
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Slider1_4;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				__Slider1_4 = value;
			}
		}
		private AxComctlLib.AxSlider __Slider1_5;
		
		public virtual AxComctlLib.AxSlider _Slider1_5
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Slider1_5;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				__Slider1_5 = value;
			}
		}
		private AxComctlLib.AxSlider __Slider1_6;
		
		public virtual AxComctlLib.AxSlider _Slider1_6
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Slider1_6;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				__Slider1_6 = value;
			}
		}
		private AxComctlLib.AxSlider __Slider1_7;
		
		public virtual AxComctlLib.AxSlider _Slider1_7
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Slider1_7;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				__Slider1_7 = value;
			}
		}
		private AxComctlLib.AxSlider __Slider1_8;
		
		public virtual AxComctlLib.AxSlider _Slider1_8
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Slider1_8;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				__Slider1_8 = value;
			}
		}
		private AxComctlLib.AxSlider __Slider1_9;
		
		public virtual AxComctlLib.AxSlider _Slider1_9
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Slider1_9;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				__Slider1_9 = value;
			}
		}
		private AxComctlLib.AxSlider __Slider1_10;
		
		public virtual AxComctlLib.AxSlider _Slider1_10
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Slider1_10;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				__Slider1_10 = value;
			}
		}
		private System.Windows.Forms.GroupBox _Frame5;
		
		/// <summary>
		/// Frame5 is a plain group box wrapper: the setter only stores the value under the instance
		/// lock.
		/// </summary>
		public virtual System.Windows.Forms.GroupBox Frame5
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Frame5;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_Frame5 = value;
			}
		}
		private System.Windows.Forms.Button _Command21;
		
		public virtual System.Windows.Forms.Button Command21
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command21;
			}
			// This setter follows the same detach-then-attach pattern as Slider, but with a single
			// Click handler. Command22 through Command31 below repeat it with their own handlers.
			// Replacing a button therefore moves its Click subscription to the new button, and
			// each button ends up with exactly one subscription.
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				if (_Command21 != null)
				{
					_Command21.Click -= Command21_Click;
				}
				_Command21 = value;
				if (_Command21 != null)
				{
					_Command21.Click += Command21_Click;
				}
			}
		}
		private System.Windows.Forms.Button _Command22;
		
		public virtual System.Windows.Forms.Button Command22
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command22;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				// The null check matters on the first assignment, when the field still holds its
				// default null and there is nothing to detach.
				if (_Command22 != null)
				{
					_Command22.Click -= Command22_Click;
				}
				_Command22 = value;
				if (_Command22 != null)
				{
					_Command22.Click += Command22_Click;
				}
			}
		}
		private System.Windows.Forms.Button _Command23;
		
		public virtual System.Windows.Forms.Button Command23
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command23;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				if (_Command23 != null)
				{
					_Command23.Click -= Command23_Click;
				}
				_Command23 = value;
				if (_Command23 != null)
				{
					_Command23.Click += Command23_Click;
				}
			}
		}
		private System.Windows.Forms.Button _Command24;
		
		public virtual System.Windows.Forms.Button Command24
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command24;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				if (_Command24 != null)
				{
					_Command24.Click -= Command24_Click;
				}
				_Command24 = value;
				if (_Command24 != null)
				{
					_Command24.Click += Command24_Click;
				}
			}
		}
		private System.Windows.Forms.Button _Command25;
		
		public virtual System.Windows.Forms.Button Command25
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command25;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				if (_Command25 != null)
				{
					_Command25.Click -= Command25_Click;
				}
				_Command25 = value;
				if (_Command25 != null)
				{
					_Command25.Click += Command25_Click;
				}
			}
		}
		private System.Windows.Forms.Button _Command26;
		
		public virtual System.Windows.Forms.Button Command26
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command26;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				if (_Command26 != null)
				{
					_Command26.Click -= Command26_Click;
				}
				_Command26 = value;
				if (_Command26 != null)
				{
					_Command26.Click += Command26_Click;
				}
			}
		}
		private System.Windows.Forms.Button _Command27;
		
		public virtual System.Windows.Forms.Button Command27
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command27;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				if (_Command27 != null)
				{
					_Command27.Click -= Command27_Click;
				}
				_Command27 = value;
				if (_Command27 != null)
				{
					_Command27.Click += Command27_Click;
				}
			}
		}
		private System.Windows.Forms.Button _Command28;
		
		public virtual System.Windows.Forms.Button Command28
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command28;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				if (_Command28 != null)
				{
					_Command28.Click -= Command28_Click;
				}
				_Command28 = value;
				if (_Command28 != null)
				{
					_Command28.Click += Command28_Click;
				}
			}
		}
		private System.Windows.Forms.Button _Command29;
		
		public virtual System.Windows.Forms.Button Command29
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command29;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				if (_Command29 != null)
				{
					_Command29.Click -= Command29_Click;
				}
				_Command29 = value;
				if (_Command29 != null)
				{
					_Command29.Click += Command29_Click;
				}
			}
		}
		private System.Windows.Forms.Button _Command30;
		
		public virtual System.Windows.Forms.Button Command30
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command30;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				if (_Command30 != null)
				{
					_Command30.Click -= Command30_Click;
				}
				_Command30 = value;
				if (_Command30 != null)
				{
					_Command30.Click += Command30_Click;
				}
			}
		}
		private System.Windows.Forms.Button _Command31;
		
		public virtual System.Windows.Forms.Button Command31
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command31;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				if (_Command31 != null)
				{
					_Command31.Click -= Command31_Click;
				}
				_Command31 = value;
				if (_Command31 != null)
				{
					_Command31.Click += Command31_Click;
				}
			}
		}
		private System.Windows.Forms.CheckBox _Check2;
		
		/// <summary>
		/// Check2 has no handler wiring in its setter, unlike the command buttons around it.
		/// </summary>
		public virtual System.Windows.Forms.CheckBox Check2
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Check2;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				_Check2 = value;
			}
		}
		private System.Windows.Forms.Timer _Timer1;
		
		/// <summary>
		/// Tick fires only while the timer is enabled. If a new timer is assigned, an old timer
		/// that is still enabled keeps ticking but no longer reaches Timer1_Tick, because its
		/// subscription was removed here.
		/// </summary>
		public virtual System.Windows.Forms.Timer Timer1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Timer1;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				if (_Timer1 != null)
				{
					_Timer1.Tick -= Timer1_Tick;
				}
				_Timer1 = value;
				if (_Timer1 != null)
				{
					_Timer1.Tick += Timer1_Tick;
				}
			}
		}
		
		private AxComctlLib.AxSlider _SliderVol;
		
		/// <summary>
		/// Wires mouse-up, scroll and click handlers. The three events are independent, so the
		/// order in which they are detached and attached does not matter.
		/// </summary>
		public virtual AxComctlLib.AxSlider SliderVol
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _SliderVol;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				// Same rule as Slider: detach from the outgoing control first, so that exactly one
				// set of handlers stays subscribed to exactly one slider.
				if (_SliderVol != null)
				{
					_SliderVol.MouseUpEvent -= SliderVol_MouseUpEvent;
					_SliderVol.Scroll -= SliderVol_Scroll;
					_SliderVol.ClickEvent -= SliderVol_ClickEvent;
				}
				_SliderVol = value;
				if (_SliderVol != null)
				{
					_SliderVol.MouseUpEvent += SliderVol_MouseUpEvent;
					_SliderVol.Scroll += SliderVol_Scroll;
					_SliderVol.ClickEvent += SliderVol_ClickEvent;
				}
			}
		}
		
		private AxComctlLib.AxSlider _SliderBal;
		
		/// <summary>
		/// Only Scroll is wired here. Releasing the mouse or clicking on this slider reaches none
		/// of this form's handlers, unlike SliderVol and Slider.
		/// </summary>
		public virtual AxComctlLib.AxSlider SliderBal
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _SliderBal;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				if (_SliderBal != null)
				{
					_SliderBal.Scroll -= SliderBal_Scroll;
				}
				_SliderBal = value;
				if (_SliderBal != null)
				{
					_SliderBal.Scroll += SliderBal_Scroll;
				}
			}
		}
		
		private System.Windows.Forms.Label __Label1_0;
		
		/// <summary>
		/// Stored under the instance lock with no handler wiring, like the other label wrappers.
		/// </summary>
		public virtual System.Windows.Forms.Label _Label1_0
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Label1_0;
			}
			[MethodImpl(MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				__Label1_0 = value;
			}
		}
		/// <summary>
		/// The fields from here down have no property wrappers. Code that assigns them directly
		/// wires no handlers and takes no lock, so any events on these controls must be subscribed
		/// some other way.
		/// </summary>
		private System.Windows.Forms.Label __Led_1;
		private System.Windows.Forms.Label __Led_4;
		private System.Windows.Forms.Label __Led_2;
		private System.Windows.Forms.Label __Led_3;
		private System.Windows.Forms.Label __Label1_9;
		private System.Windows.Forms.Label __Label3_0;
		private System.Windows.Forms.Label __Led_0;
		private System.Windows.Forms.Label __Label3_3;
		private System.Windows.Forms.Label __Label3_2;
		private System.Windows.Forms.Label __Label3_1;
		private System.Windows.Forms.Label __Label3_4;
		private System.Windows.Forms.GroupBox _Frame4;
		private System.Windows.Forms.RadioButton __Option1_900;
		private System.Windows.Forms.RadioButton __Option1_1;
		private System.Windows.Forms.RadioButton __Option1_2;
		private System.Windows.Forms.RadioButton __Option1_3;
		private System.Windows.Forms.RadioButton __Option1_4;
		private System.Windows.Forms.CheckBox _Check1;
		private System.Windows.Forms.RadioButton __Option1_5;
		private System.Windows.Forms.Button _Command2;
		private System.Windows.Forms.Button _Command3;
		private System.Windows.Forms.Button _Command4;
		private System.Windows.Forms.Button _Command5;
		private System.Windows.Forms.Button _Command6;
		private System.Windows.Forms.Label _LabCurrentTime;
		private System.Windows.Forms.Label __Label1_4;
		private System.Windows.Forms.Label _LabPlayer;
		private System.Windows.Forms.GroupBox _Frame3;
		private System.Windows.Forms.Button _Command20;
		private System.Windows.Forms.Button _Command19;
		private System.Windows.Forms.Button _Command18;
		private System.Windows.Forms.Button _Command17;
		private System.Windows.Forms.Button _Command16;
		private System.Windows.Forms.Button _Command15;
		private System.Windows.Forms.Button _Command14;
		private System.Windows.Forms.Button _Command13;
		private System.Windows.Forms.Button _Command11;
		private System.Windows.Forms.TextBox _Text1;
		private System.Windows.Forms.ListBox _List1;
		private System.Windows.Forms.Button _Command12;
		private System.Windows.Forms.GroupBox _Frame2;
		private System.Windows.Forms.Button _Command1;
		private System.Windows.Forms.Button _Move_Renamed;
		private System.Windows.Forms.TextBox _MoveFrame;
		private System.Windows.Forms.TextBox _RateValue;
		private System.Windows.Forms.Button _Command7;
		private System.Windows.Forms.Button _Command8;
		private System.Windows.Forms.TextBox _VolRight;
		private System.Windows.Forms.Button _Command9;
		private System.Windows.Forms.TextBox _VolLeft;
		private System.Windows.Forms.Button _Command10;
		private System.Windows.Forms.TextBox _VolTxt;
		private System.Windows.Forms.Label _LabProgress;
		private System.Windows.Forms.Label __Label1_1;
		private System.Windows.Forms.Label _LabMove;
		private System.Windows.Forms.Label __Label1_2;
		private System.Windows.Forms.Label _LabCurrentFrame;
		private System.Windows.Forms.Label __Label1_3;
		private System.Windows.Forms.Label _LabFrameSec;
		private System.Windows.Forms.Label __Label1_5;
		private System.Windows.Forms.Label _LabTotalTime;
		private System.Windows.Forms.Label __Label1_6;
		private System.Windows.Forms.Label _LabStatus;
		private System.Windows.Forms.Label __Label1_7;
		private System.Windows.Forms.Label _LabRate;
		private System.Windows.Forms.Label __Label1_8;
		private System.Windows.Forms.GroupBox _Frame1;
		/// <summary>
		/// VB6 compatibility control arrays that group labels, radio buttons and sliders so they
		/// can be addressed by an index rather than by separate names.
		/// </summary>
		private Microsoft.VisualBasic.Compatibility.VB6.LabelArray _Label1;
		private Microsoft.VisualBasic.Compatibility.VB6.LabelArray _Label3;
		private Microsoft.VisualBasic.Compatibility.VB6.LabelArray _Led;
		private Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray _Option1;
		private AxSliderArray.AxSliderArray _Slider1;
	}
}
