/*
 * Exposes the Player form's labels, group boxes, radio buttons, check box, buttons, text boxes,
 * list box and label arrays as virtual properties over private backing fields. Plain properties
 * just read and store their field. The properties for the buttons, the check box and the list box
 * also move an event handler from the old control to the new one on each assignment, so the form's
 * handler methods follow whichever instance is currently stored. Getters take no lock, while every
 * setter is marked Synchronized, so swapping a field and moving its handler happen under a lock on
 * the form object.
 */
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.Compatibility.VB6;

namespace TestXComm31
{
	internal partial class Player : System.Windows.Forms.Form
	{
		/// <summary>
		/// Assigning a new Label only replaces the stored reference, so no event wiring or other
		/// control on the form is affected when this label is swapped.
		/// </summary>
		public virtual Label _Led_1
		{
			// DebuggerNonUserCode makes the debugger treat the accessor as non-user code, so with
			// Just My Code enabled, stepping passes over it instead of into it.
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Led_1;
			}
			// Synchronized on an instance setter locks on the Player instance itself, so
			// concurrent assignments to this or any other synchronized setter of the same form run
			// one at a time. The getter above takes no lock and may see the value from before or
			// after a concurrent set.
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Led_1 = value;
			}
		}
		public virtual Label _Led_4
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Led_4;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Led_4 = value;
			}
		}
		public virtual Label _Led_2
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Led_2;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Led_2 = value;
			}
		}
		public virtual Label _Led_3
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Led_3;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Led_3 = value;
			}
		}
		/// <summary>
		/// This property only stores and returns a reference, and it makes no link to the Label1
		/// label array declared further down; any such grouping has to be done by the code that
		/// fills that array.
		/// </summary>
		public virtual Label _Label1_9
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Label1_9;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Label1_9 = value;
			}
		}
		public virtual Label _Label3_0
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Label3_0;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Label3_0 = value;
			}
		}
		/// <summary>
		/// _Led_0 is declared after the other numbered Led labels, but declaration order has no
		/// effect, because each property touches only its own backing field.
		/// </summary>
		public virtual Label _Led_0
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Led_0;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Led_0 = value;
			}
		}
		public virtual Label _Label3_3
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Label3_3;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Label3_3 = value;
			}
		}
		public virtual Label _Label3_2
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Label3_2;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Label3_2 = value;
			}
		}
		public virtual Label _Label3_1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Label3_1;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Label3_1 = value;
			}
		}
		public virtual Label _Label3_4
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Label3_4;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Label3_4 = value;
			}
		}
		/// <summary>
		/// Group boxes are held only as references here, and their child controls live in their
		/// Controls collection, which these accessors never touch. Replacing Frame4 therefore does
		/// not move any child control to the new group box.
		/// </summary>
		public virtual GroupBox Frame4
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Frame4;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Frame4 = value;
			}
		}
		/// <summary>
		/// Radio buttons get no event hookup in this file, so assigning a different RadioButton
		/// changes only which instance the property returns. Any reaction to an option being
		/// checked must come from code that reads Checked or subscribes on its own.
		/// </summary>
		public virtual RadioButton _Option1_900
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Option1_900;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Option1_900 = value;
			}
		}
		public virtual RadioButton _Option1_1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Option1_1;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Option1_1 = value;
			}
		}
		public virtual RadioButton _Option1_2
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Option1_2;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Option1_2 = value;
			}
		}
		public virtual RadioButton _Option1_3
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Option1_3;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Option1_3 = value;
			}
		}
		public virtual RadioButton _Option1_4
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Option1_4;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Option1_4 = value;
			}
		}
		/// <summary>
		/// Unlike the plain properties, Check1 ties its CheckStateChanged event to
		/// Check1_CheckStateChanged through the setter, so the handler is attached exactly to the
		/// instance currently held in the field.
		/// </summary>
		public virtual CheckBox Check1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Check1;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				// The old instance is unhooked first so that a replaced check box stops calling
				// the form's handler; without this, a discarded control could still raise
				// Check1_CheckStateChanged. On the first assignment the field is null and this
				// step is skipped.
				if (_Check1 != null)
				{
					_Check1.CheckStateChanged -= Check1_CheckStateChanged;
				}
				// Example: assigning the same CheckBox twice unhooks it here and hooks it again
				// below, which leaves one subscription rather than two, so the handler runs once
				// per state change.
				_Check1 = value;
				// Assigning null leaves the field null and skips the hook, which detaches the
				// handler entirely. The getter then returns null, so callers must check for null
				// before using Check1.
				if (_Check1 != null)
				{
					_Check1.CheckStateChanged += Check1_CheckStateChanged;
				}
			}
		}
		public virtual RadioButton _Option1_5
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Option1_5;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Option1_5 = value;
			}
		}
		public virtual Button Command2
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command2;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if (_Command2 != null)
				{
					// The removal uses the old field value, so it has to happen before the field
					// is overwritten. Reversing the steps would take the handler off the new
					// button and leave it on the old one.
					_Command2.Click -= Command2_Click;
				}
				_Command2 = value;
				if (_Command2 != null)
				{
					_Command2.Click += Command2_Click;
				}
			}
		}
		/// <summary>
		/// Each button property owns the subscription for its own handler: Command3 wires only
		/// Command3_Click, and no setter touches another control's events, so swapping one button
		/// leaves the rest of the form's wiring intact.
		/// </summary>
		public virtual Button Command3
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command3;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if (_Command3 != null)
				{
					_Command3.Click -= Command3_Click;
				}
				_Command3 = value;
				if (_Command3 != null)
				{
					_Command3.Click += Command3_Click;
				}
			}
		}
		/// <summary>
		/// Removing a handler that was never added is harmless for standard .NET events. The null
		/// check is still needed, because applying -= through a null _Command4 would throw
		/// NullReferenceException.
		/// </summary>
		public virtual Button Command4
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command4;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if (_Command4 != null)
				{
					_Command4.Click -= Command4_Click;
				}
				_Command4 = value;
				if (_Command4 != null)
				{
					_Command4.Click += Command4_Click;
				}
			}
		}
		/// <summary>
		/// The property is virtual, so a subclass override that stores the button without calling
		/// this setter would also skip the Click hookup and leave Command5_Click unconnected.
		/// </summary>
		public virtual Button Command5
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command5;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if (_Command5 != null)
				{
					_Command5.Click -= Command5_Click;
				}
				_Command5 = value;
				if (_Command5 != null)
				{
					_Command5.Click += Command5_Click;
				}
			}
		}
		/// <summary>
		/// Command6_Click must match the EventHandler signature of Click, taking an object sender
		/// and EventArgs, for both the -= and += lines to compile.
		/// </summary>
		public virtual Button Command6
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command6;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if (_Command6 != null)
				{
					_Command6.Click -= Command6_Click;
				}
				_Command6 = value;
				if (_Command6 != null)
				{
					_Command6.Click += Command6_Click;
				}
			}
		}
		/// <summary>
		/// Text shown by this label is not managed here. Swapping the instance does not carry its
		/// Text, position or parent over to the new label.
		/// </summary>
		public virtual Label LabCurrentTime
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LabCurrentTime;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_LabCurrentTime = value;
			}
		}
		public virtual Label _Label1_4
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Label1_4;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Label1_4 = value;
			}
		}
		public virtual Label LabPlayer
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LabPlayer;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_LabPlayer = value;
			}
		}
		public virtual GroupBox Frame3
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Frame3;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Frame3 = value;
			}
		}
		/// <summary>
		/// The button properties are not declared in numeric order, and that order has no effect on
		/// wiring, because each setter is self-contained and depends only on its own field.
		/// </summary>
		public virtual Button Command20
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command20;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if (_Command20 != null)
				{
					_Command20.Click -= Command20_Click;
				}
				_Command20 = value;
				if (_Command20 != null)
				{
					_Command20.Click += Command20_Click;
				}
			}
		}
		public virtual Button Command19
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command19;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if (_Command19 != null)
				{
					_Command19.Click -= Command19_Click;
				}
				_Command19 = value;
				if (_Command19 != null)
				{
					_Command19.Click += Command19_Click;
				}
			}
		}
		public virtual Button Command18
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command18;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if (_Command18 != null)
				{
					_Command18.Click -= Command18_Click;
				}
				_Command18 = value;
				if (_Command18 != null)
				{
					_Command18.Click += Command18_Click;
				}
			}
		}
		public virtual Button Command17
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command17;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if (_Command17 != null)
				{
					_Command17.Click -= Command17_Click;
				}
				_Command17 = value;
				if (_Command17 != null)
				{
					_Command17.Click += Command17_Click;
				}
			}
		}
		public virtual Button Command16
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command16;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if (_Command16 != null)
				{
					_Command16.Click -= Command16_Click;
				}
				_Command16 = value;
				if (_Command16 != null)
				{
					_Command16.Click += Command16_Click;
				}
			}
		}
		public virtual Button Command15
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command15;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if (_Command15 != null)
				{
					_Command15.Click -= Command15_Click;
				}
				_Command15 = value;
				if (_Command15 != null)
				{
					_Command15.Click += Command15_Click;
				}
			}
		}
		public virtual Button Command14
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command14;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if (_Command14 != null)
				{
					_Command14.Click -= Command14_Click;
				}
				_Command14 = value;
				if (_Command14 != null)
				{
					_Command14.Click += Command14_Click;
				}
			}
		}
		public virtual Button Command13
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command13;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if (_Command13 != null)
				{
					_Command13.Click -= Command13_Click;
				}
				_Command13 = value;
				if (_Command13 != null)
				{
					_Command13.Click += Command13_Click;
				}
			}
		}
		/// <summary>
		/// The sender passed to Command11_Click is the Button that raised Click. After a
		/// reassignment, that is the instance stored here, since the previous instance was
		/// unhooked.
		/// </summary>
		public virtual Button Command11
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command11;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if (_Command11 != null)
				{
					_Command11.Click -= Command11_Click;
				}
				_Command11 = value;
				if (_Command11 != null)
				{
					_Command11.Click += Command11_Click;
				}
			}
		}
		/// <summary>
		/// Text boxes such as Text1 get no event wiring, so typing in them raises nothing that is
		/// handled through these properties. Their contents are reachable only through the returned
		/// instance.
		/// </summary>
		public virtual TextBox Text1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Text1;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Text1 = value;
			}
		}
		/// <summary>
		/// List1 wires SelectedIndexChanged rather than Click. List1_SelectedIndexChanged therefore
		/// runs whenever the selected index of the stored list box changes, including changes made
		/// from code, not only those made by user clicks.
		/// </summary>
		public virtual ListBox List1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _List1;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if (_List1 != null)
				{
					_List1.SelectedIndexChanged -= List1_SelectedIndexChanged;
				}
				_List1 = value;
				if (_List1 != null)
				{
					_List1.SelectedIndexChanged += List1_SelectedIndexChanged;
				}
			}
		}
		/// <summary>
		/// Command12 follows the same pattern as the other buttons: the Synchronized setter removes
		/// Command12_Click from the old button, stores the new one, then adds the handler to it if
		/// it is not null.
		/// </summary>
		public virtual Button Command12
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command12;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if (_Command12 != null)
				{
					_Command12.Click -= Command12_Click;
				}
				_Command12 = value;
				if (_Command12 != null)
				{
					_Command12.Click += Command12_Click;
				}
			}
		}
		public virtual GroupBox Frame2
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Frame2;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Frame2 = value;
			}
		}
		/// <summary>
		/// Command1 is declared after Command12 but is wired the same way. An assignment moves
		/// Command1_Click from any previous button to the new one.
		/// </summary>
		public virtual Button Command1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command1;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if (_Command1 != null)
				{
					_Command1.Click -= Command1_Click;
				}
				_Command1 = value;
				if (_Command1 != null)
				{
					_Command1.Click += Command1_Click;
				}
			}
		}
		/// <summary>
		/// Move_Renamed wires its Click to Move_Renamed_Click. The handler name appears in both the
		/// removal and the addition, so renaming the handler means editing both lines, or the
		/// setter will not compile.
		/// </summary>
		public virtual Button Move_Renamed
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Move_Renamed;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if (_Move_Renamed != null)
				{
					_Move_Renamed.Click -= Move_Renamed_Click;
				}
				_Move_Renamed = value;
				if (_Move_Renamed != null)
				{
					_Move_Renamed.Click += Move_Renamed_Click;
				}
			}
		}
		/// <summary>
		/// MoveFrame is a plain reference with no change event hooked here, so a value typed into
		/// it takes effect only when other code reads its Text.
		/// </summary>
		public virtual TextBox MoveFrame
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _MoveFrame;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_MoveFrame = value;
			}
		}
		public virtual TextBox RateValue
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _RateValue;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_RateValue = value;
			}
		}
		/// <summary>
		/// Disposing the form does not clear these fields or unsubscribe handlers. Assigning null
		/// through this property is the only step in this file that removes Command7_Click from the
		/// stored button.
		/// </summary>
		public virtual Button Command7
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command7;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if (_Command7 != null)
				{
					_Command7.Click -= Command7_Click;
				}
				_Command7 = value;
				if (_Command7 != null)
				{
					_Command7.Click += Command7_Click;
				}
			}
		}
		public virtual Button Command8
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command8;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if (_Command8 != null)
				{
					_Command8.Click -= Command8_Click;
				}
				_Command8 = value;
				if (_Command8 != null)
				{
					_Command8.Click += Command8_Click;
				}
			}
		}
		/// <summary>
		/// The volume text boxes, like RateValue, are stored without any validation or event
		/// hookup, so nothing here checks or parses what the user enters in them.
		/// </summary>
		public virtual TextBox VolRight
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _VolRight;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_VolRight = value;
			}
		}
		public virtual Button Command9
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command9;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if (_Command9 != null)
				{
					_Command9.Click -= Command9_Click;
				}
				_Command9 = value;
				if (_Command9 != null)
				{
					_Command9.Click += Command9_Click;
				}
			}
		}
		public virtual TextBox VolLeft
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _VolLeft;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_VolLeft = value;
			}
		}
		public virtual Button Command10
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Command10;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if (_Command10 != null)
				{
					_Command10.Click -= Command10_Click;
				}
				_Command10 = value;
				if (_Command10 != null)
				{
					_Command10.Click += Command10_Click;
				}
			}
		}
		public virtual TextBox VolTxt
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _VolTxt;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_VolTxt = value;
			}
		}
		/// <summary>
		/// Progress, position and rate labels are stored exactly like the caption labels beside
		/// them; nothing here formats or refreshes their Text.
		/// </summary>
		public virtual Label LabProgress
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LabProgress;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_LabProgress = value;
			}
		}
		public virtual Label _Label1_1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Label1_1;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Label1_1 = value;
			}
		}
		public virtual Label LabMove
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LabMove;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_LabMove = value;
			}
		}
		public virtual Label _Label1_2
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Label1_2;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Label1_2 = value;
			}
		}
		public virtual Label LabCurrentFrame
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LabCurrentFrame;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_LabCurrentFrame = value;
			}
		}
		public virtual Label _Label1_3
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Label1_3;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Label1_3 = value;
			}
		}
		public virtual Label LabFrameSec
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LabFrameSec;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_LabFrameSec = value;
			}
		}
		public virtual Label _Label1_5
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Label1_5;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Label1_5 = value;
			}
		}
		public virtual Label LabTotalTime
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LabTotalTime;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_LabTotalTime = value;
			}
		}
		public virtual Label _Label1_6
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Label1_6;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Label1_6 = value;
			}
		}
		/// <summary>
		/// LabStatus is replaced by plain assignment, so a new label starts with its own Text
		/// rather than the status the old one was showing.
		/// </summary>
		public virtual Label LabStatus
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LabStatus;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_LabStatus = value;
			}
		}
		public virtual Label _Label1_7
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Label1_7;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Label1_7 = value;
			}
		}
		public virtual Label LabRate
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _LabRate;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_LabRate = value;
			}
		}
		public virtual Label _Label1_8
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return __Label1_8;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				__Label1_8 = value;
			}
		}
		/// <summary>
		/// Frame1 is held as a plain reference like the other group boxes, and replacing it does
		/// not move or rewire the controls that sit inside it.
		/// </summary>
		public virtual GroupBox Frame1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Frame1;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Frame1 = value;
			}
		}
		/// <summary>
		/// LabelArray comes from the Visual Basic 6 compatibility library imported above. The
		/// property only stores and returns the array object, so which labels it contains, and at
		/// which indexes, depends on the code that fills it.
		/// </summary>
		public virtual LabelArray Label1
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Label1;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Label1 = value;
			}
		}
		public virtual LabelArray Label3
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Label3;
			}
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Label3 = value;
			}
		}
		/// <summary>
		/// Led is held the same way. Replacing this LabelArray does not register the separately
		/// stored numbered Led labels with the new array.
		/// </summary>
		public virtual LabelArray Led
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get
			{
				return _Led;
			}
			// As with every setter in this file, the lock covers only this single assignment.
			// Reading Led and then indexing into it is not protected as one step.
			[System.Diagnostics.DebuggerNonUserCode(), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_Led = value;
			}
		}
	}
}
