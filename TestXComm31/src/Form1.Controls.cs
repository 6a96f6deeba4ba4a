/*
 * Exposes the form's buttons, text boxes, list box, labels, menu items and control arrays as
 * virtual properties over backing fields. For the clickable ones, it keeps each control's Click
 * event wired to the matching handler method on the form. Setters of clickable controls detach the
 * handler from the control being replaced, store the new one, then attach the handler to it, so
 * the handler follows whatever control the property currently holds. Every setter is marked
 * Synchronized, so on one form instance only one setter runs at a time, while getters take no lock
 * and just return the field. Setters for labels, text boxes, the list box and a few menu items
 * only store the value.
 */
using System.Runtime.CompilerServices;

namespace TestXComm31
{
    partial class Form1 : global::System.Windows.Forms.Form
    {
        /// <summary>
        /// Button whose Click runs Command3_Click. Trace: after Command3 = a, clicks on a reach the
        /// handler; after a later Command3 = b, the handler is removed from a and added to b, so
        /// clicks on a no longer reach it and clicks on b reach it once. Being virtual, a derived
        /// form may override this, and an override that skips the detach and attach steps would
        /// leave Click unwired.
        /// </summary>
        public virtual global::System.Windows.Forms.Button Command3
        {
            // DebuggerNonUserCode lets the debugger step over this accessor instead of stopping in
            // it. The getter takes no lock, so a read racing a setter on another thread can return
            // the value from just before the assignment.
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Command3;
            }

            // Synchronized on an instance member locks the form object itself for the whole
            // setter. This setter therefore cannot interleave with any other setter in this file
            // on the same form. Any other code that locks on the form instance also waits for it.
            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                // The field is null on the first assignment, so there is nothing to remove.
                // Otherwise the handler must come off the old button before the field is
                // overwritten, because once that reference is gone the subscription can no longer
                // be undone from here.
                if (_Command3 != null)
                {
                    // Removing a handler that is not currently subscribed does nothing, so this
                    // step does no harm if the handler was already detached some other way.
                    _Command3.Click -= Command3_Click;
                }

                // Null is accepted: the old button was detached above, and the check below skips
                // subscribing, which leaves the property empty and the handler attached to nothing
                // through it.
                _Command3 = value;
                // Assigning the same button again still ends with one subscription, because it was
                // removed just above and is added once here. Command3_Click therefore still runs
                // once per click, where a plain add would make it run twice.
                if (_Command3 != null)
                {
                    _Command3.Click += Command3_Click;
                }
            }
        }

        /// <summary>
        /// Text box with a plain store; no events are wired through this property, so swapping the
        /// instance leaves any handlers on the old one untouched.
        /// </summary>
        public virtual global::System.Windows.Forms.TextBox Text4
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Text4;
            }

            // The instance lock guards only this single field write. It orders the assignment
            // against other setters on the form, but a caller's read-then-write of Text4 is still
            // not atomic, because the getter is unlocked.
            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Text4 = value;
            }
        }

        /// <summary>
        /// Text box held with the same plain getter and locked setter as Text4; no subscription is
        /// added or removed when it changes.
        /// </summary>
        public virtual global::System.Windows.Forms.TextBox Text3
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Text3;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Text3 = value;
            }
        }

        /// <summary>
        /// Plain text box property; storing null here makes later member access through Text2 throw
        /// NullReferenceException, since the getter returns the field as is.
        /// </summary>
        public virtual global::System.Windows.Forms.TextBox Text2
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Text2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Text2 = value;
            }
        }

        /// <summary>
        /// List box exposed with a plain store. Code that fills or reads the list goes through this
        /// property, so replacing the instance redirects those calls to the new control without
        /// copying its items.
        /// </summary>
        public virtual global::System.Windows.Forms.ListBox List1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _List1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _List1 = value;
            }
        }

        /// <summary>
        /// Text box with a plain store, matching the other single text boxes in this file.
        /// </summary>
        public virtual global::System.Windows.Forms.TextBox Text1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Text1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Text1 = value;
            }
        }

        /// <summary>
        /// Button wired to Command2_Click by the same swap pattern as Command3: detach from the old
        /// button, store the new one, then attach if it is not null.
        /// </summary>
        public virtual global::System.Windows.Forms.Button Command2
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Command2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                // Skipped when the field is still null, as it is before the first assignment.
                if (_Command2 != null)
                {
                    _Command2.Click -= Command2_Click;
                }

                // Stored only after the old button is detached, so the old reference is still
                // available for the removal above.
                _Command2 = value;
                // A null value ends with no subscription, so Command2_Click is reached through
                // this property only while it holds a button.
                if (_Command2 != null)
                {
                    _Command2.Click += Command2_Click;
                }
            }
        }

        /// <summary>
        /// Button wired to Command1_Click; swapping it moves the single subscription from the old
        /// button to the new one.
        /// </summary>
        public virtual global::System.Windows.Forms.Button Command1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Command1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                // The old button keeps firing into Command1_Click unless it is unhooked here
                // before being replaced.
                if (_Command1 != null)
                {
                    _Command1.Click -= Command1_Click;
                }

                _Command1 = value;
                // Re-adding after the removal above keeps the count at one even when the same
                // button is assigned twice.
                if (_Command1 != null)
                {
                    _Command1.Click += Command1_Click;
                }
            }
        }

        /// <summary>
        /// Label with a plain store. The property name itself begins with an underscore, so its
        /// backing field carries two leading underscores, and the two names differ only by that
        /// prefix.
        /// </summary>
        public virtual global::System.Windows.Forms.Label _Label8_2
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return __Label8_2;
            }

            // The same form-wide lock as every other setter, held only for the one assignment.
            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                __Label8_2 = value;
            }
        }

        /// <summary>
        /// Label with a plain store; note the double-underscore backing field that follows from the
        /// property's own leading underscore.
        /// </summary>
        public virtual global::System.Windows.Forms.Label _Label8_1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return __Label8_1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                __Label8_1 = value;
            }
        }

        /// <summary>
        /// Plain label property; nothing is subscribed, so replacing it changes only which instance
        /// later reads and writes reach.
        /// </summary>
        public virtual global::System.Windows.Forms.Label _Label10_4
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return __Label10_4;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                __Label10_4 = value;
            }
        }

        /// <summary>
        /// Label held with a plain store; like the other underscore-named labels it has no event
        /// wiring in this file.
        /// </summary>
        public virtual global::System.Windows.Forms.Label _TaskT_7
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return __TaskT_7;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                __TaskT_7 = value;
            }
        }

        /// <summary>
        /// Plain label property with an unlocked getter and a locked setter.
        /// </summary>
        public virtual global::System.Windows.Forms.Label _Label10_3
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return __Label10_3;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                __Label10_3 = value;
            }
        }

        /// <summary>
        /// Label with a plain store; assigning null simply empties the property.
        /// </summary>
        public virtual global::System.Windows.Forms.Label _TaskT_6
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return __TaskT_6;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                __TaskT_6 = value;
            }
        }

        /// <summary>
        /// Plain label property, stored without any event work.
        /// </summary>
        public virtual global::System.Windows.Forms.Label _Label10_2
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return __Label10_2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                __Label10_2 = value;
            }
        }

        /// <summary>
        /// Label with a plain store, following the same shape as the other underscore-named labels.
        /// </summary>
        public virtual global::System.Windows.Forms.Label _TaskT_5
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return __TaskT_5;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                __TaskT_5 = value;
            }
        }

        /// <summary>
        /// Plain label property; its backing field name is the property name with one more leading
        /// underscore.
        /// </summary>
        public virtual global::System.Windows.Forms.Label _Label10_1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return __Label10_1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                __Label10_1 = value;
            }
        }

        /// <summary>
        /// Label with a plain store and no handler wiring.
        /// </summary>
        public virtual global::System.Windows.Forms.Label _TaskT_4
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return __TaskT_4;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                __TaskT_4 = value;
            }
        }

        /// <summary>
        /// Plain label property; the setter only writes the field under the instance lock.
        /// </summary>
        public virtual global::System.Windows.Forms.Label _Label10_0
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return __Label10_0;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                __Label10_0 = value;
            }
        }

        /// <summary>
        /// Label with a plain store, like its neighbours.
        /// </summary>
        public virtual global::System.Windows.Forms.Label _TaskT_3
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return __TaskT_3;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                __TaskT_3 = value;
            }
        }

        /// <summary>
        /// Single label with an ordinary name, so its backing field has one leading underscore;
        /// plain store, no events.
        /// </summary>
        public virtual global::System.Windows.Forms.Label Label9
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label9;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Label9 = value;
            }
        }

        /// <summary>
        /// Plain label property with a double-underscore backing field.
        /// </summary>
        public virtual global::System.Windows.Forms.Label _Label8_0
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return __Label8_0;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                __Label8_0 = value;
            }
        }

        /// <summary>
        /// Label with a plain store; nothing here reacts when it changes.
        /// </summary>
        public virtual global::System.Windows.Forms.Label _TaskT_2
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return __TaskT_2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                __TaskT_2 = value;
            }
        }

        /// <summary>
        /// Plain label property. Its declaration order here does not affect behaviour, because each
        /// property touches only its own field.
        /// </summary>
        public virtual global::System.Windows.Forms.Label _TaskT_0
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return __TaskT_0;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                __TaskT_0 = value;
            }
        }

        /// <summary>
        /// Label with a plain store, stored without event wiring.
        /// </summary>
        public virtual global::System.Windows.Forms.Label _TaskT_1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return __TaskT_1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                __TaskT_1 = value;
            }
        }

        /// <summary>
        /// Plain label property following the underscore-prefixed naming of the group above.
        /// </summary>
        public virtual global::System.Windows.Forms.Label _Label4_4
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return __Label4_4;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                __Label4_4 = value;
            }
        }

        /// <summary>
        /// Label held with a plain store; the name is used as it stands and carries no extra
        /// behaviour in this accessor.
        /// </summary>
        public virtual global::System.Windows.Forms.Label Led3
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Led3;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Led3 = value;
            }
        }

        /// <summary>
        /// Plain label property with an unlocked getter.
        /// </summary>
        public virtual global::System.Windows.Forms.Label _Label4_3
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return __Label4_3;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                __Label4_3 = value;
            }
        }

        /// <summary>
        /// Label with a plain store; no subscription is made.
        /// </summary>
        public virtual global::System.Windows.Forms.Label Led2
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Led2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Led2 = value;
            }
        }

        /// <summary>
        /// Plain label property; replacing it does not move any handlers.
        /// </summary>
        public virtual global::System.Windows.Forms.Label _Label4_2
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return __Label4_2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                __Label4_2 = value;
            }
        }

        /// <summary>
        /// Label held with a plain store, like the other single labels in this file.
        /// </summary>
        public virtual global::System.Windows.Forms.Label Led1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Led1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Led1 = value;
            }
        }

        /// <summary>
        /// Plain label property with a double-underscore backing field.
        /// </summary>
        public virtual global::System.Windows.Forms.Label _Label4_1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return __Label4_1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                __Label4_1 = value;
            }
        }

        /// <summary>
        /// Label with a plain store and no events.
        /// </summary>
        public virtual global::System.Windows.Forms.Label _Label4_0
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return __Label4_0;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                __Label4_0 = value;
            }
        }

        /// <summary>
        /// Single label with a plain store.
        /// </summary>
        public virtual global::System.Windows.Forms.Label Label3
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label3;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Label3 = value;
            }
        }

        /// <summary>
        /// Plain label property; the setter just assigns under the form lock.
        /// </summary>
        public virtual global::System.Windows.Forms.Label Label2
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Label2 = value;
            }
        }

        /// <summary>
        /// Typed as a Label in spite of its name, so only Label members are reachable through this
        /// property; plain store, no events.
        /// </summary>
        public virtual global::System.Windows.Forms.Label Shape1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Shape1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Shape1 = value;
            }
        }

        /// <summary>
        /// Menu-item control array from the Visual Basic compatibility library, which raises its
        /// Click for clicks on its member items. BackLight_Click handles them, and the setter moves
        /// that subscription from the old array to the new one.
        /// </summary>
        public virtual global::Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray BackLight
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _BackLight;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                // Unhooking the old array first keeps its items from firing into BackLight_Click
                // after the array is replaced.
                if (_BackLight != null)
                {
                    _BackLight.Click -= BackLight_Click;
                }

                _BackLight = value;
                // Only a non-null array gets the handler; assigning null leaves the property with
                // no subscription.
                if (_BackLight != null)
                {
                    _BackLight.Click += BackLight_Click;
                }
            }
        }

        /// <summary>
        /// Menu-item control array wired to Buzzer_Click with the same detach, store, attach order
        /// as the buttons.
        /// </summary>
        public virtual global::Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray Buzzer
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Buzzer;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                // Skipped before the first assignment, when the field is still null.
                if (_Buzzer != null)
                {
                    _Buzzer.Click -= Buzzer_Click;
                }

                _Buzzer = value;
                // Same-instance reassignment ends with one subscription, because the handler was
                // removed just above.
                if (_Buzzer != null)
                {
                    _Buzzer.Click += Buzzer_Click;
                }
            }
        }

        /// <summary>
        /// Label control array with a plain store; no Click handler is wired to it here.
        /// </summary>
        public virtual global::Microsoft.VisualBasic.Compatibility.VB6.LabelArray Label10
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label10;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Label10 = value;
            }
        }

        /// <summary>
        /// Label control array held without event wiring, like Label10 and Label8.
        /// </summary>
        public virtual global::Microsoft.VisualBasic.Compatibility.VB6.LabelArray Label4
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label4;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Label4 = value;
            }
        }

        /// <summary>
        /// Label control array with a plain store.
        /// </summary>
        public virtual global::Microsoft.VisualBasic.Compatibility.VB6.LabelArray Label8
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Label8;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Label8 = value;
            }
        }

        /// <summary>
        /// Label control array whose Click is wired to LblF_Click. It is the only label property in
        /// this file that subscribes a handler, so replacing it moves the subscription from the old
        /// array to the new one.
        /// </summary>
        public virtual global::Microsoft.VisualBasic.Compatibility.VB6.LabelArray LblF
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LblF;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                // The old array must lose the handler before the field is overwritten, or clicks
                // on its labels would keep reaching LblF_Click.
                if (_LblF != null)
                {
                    _LblF.Click -= LblF_Click;
                }

                _LblF = value;
                if (_LblF != null)
                {
                    _LblF.Click += LblF_Click;
                }
            }
        }

        /// <summary>
        /// Menu-item control array wired to Mail_Click; swapping it follows the detach, store,
        /// attach order.
        /// </summary>
        public virtual global::Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray Mail
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Mail;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                // No removal is attempted while the field is null.
                if (_Mail != null)
                {
                    _Mail.Click -= Mail_Click;
                }

                _Mail = value;
                if (_Mail != null)
                {
                    _Mail.Click += Mail_Click;
                }
            }
        }

        /// <summary>
        /// Menu-item control array wired to Righe4_Click, with the same handler swap as the other
        /// arrays.
        /// </summary>
        public virtual global::Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray Righe4
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Righe4;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                if (_Righe4 != null)
                {
                    _Righe4.Click -= Righe4_Click;
                }

                _Righe4 = value;
                // A null value leaves Righe4_Click unsubscribed through this property.
                if (_Righe4 != null)
                {
                    _Righe4.Click += Righe4_Click;
                }
            }
        }

        /// <summary>
        /// Menu-item control array wired to SetR9_Click; reassignment moves the single subscription
        /// to the new array.
        /// </summary>
        public virtual global::Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray SetR9
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _SetR9;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                // Detaching first stops the replaced array from still invoking SetR9_Click.
                if (_SetR9 != null)
                {
                    _SetR9.Click -= SetR9_Click;
                }

                _SetR9 = value;
                if (_SetR9 != null)
                {
                    _SetR9.Click += SetR9_Click;
                }
            }
        }

        /// <summary>
        /// Label control array with a plain store, no handler.
        /// </summary>
        public virtual global::Microsoft.VisualBasic.Compatibility.VB6.LabelArray TaskT
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _TaskT;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TaskT = value;
            }
        }

        /// <summary>
        /// Text box control array held with a plain store; no events are wired to it here.
        /// </summary>
        public virtual global::Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray Text_Renamed
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Text_Renamed;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Text_Renamed = value;
            }
        }

        /// <summary>
        /// Menu-item control array wired to dimmerx_Click, with the handler following the array the
        /// property currently holds.
        /// </summary>
        public virtual global::Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray dimmerx
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _dimmerx;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                // Without this removal, an array replaced here would still call dimmerx_Click, and
                // assigning the same array twice would call it twice per click.
                if (_dimmerx != null)
                {
                    _dimmerx.Click -= dimmerx_Click;
                }

                _dimmerx = value;
                if (_dimmerx != null)
                {
                    _dimmerx.Click += dimmerx_Click;
                }
            }
        }

        /// <summary>
        /// Menu-item control array wired to setRele_Click; same swap order as the other arrays.
        /// </summary>
        public virtual global::Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray setRele
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _setRele;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                if (_setRele != null)
                {
                    _setRele.Click -= setRele_Click;
                }

                _setRele = value;
                // Only a non-null array is subscribed.
                if (_setRele != null)
                {
                    _setRele.Click += setRele_Click;
                }
            }
        }

        /// <summary>
        /// Single menu item wired to TXData_Click by the same swap pattern the buttons use.
        /// </summary>
        public virtual global::System.Windows.Forms.ToolStripMenuItem TXData
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _TXData;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                // The old item is unhooked before its reference is replaced.
                if (_TXData != null)
                {
                    _TXData.Click -= TXData_Click;
                }

                _TXData = value;
                if (_TXData != null)
                {
                    _TXData.Click += TXData_Click;
                }
            }
        }

        /// <summary>
        /// Single menu item with a plain store; clicking it runs no handler wired by this property.
        /// </summary>
        public virtual global::System.Windows.Forms.ToolStripMenuItem Rete
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Rete;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Rete = value;
            }
        }

        /// <summary>
        /// Menu item wired to LocMessage_Click; replacing it moves the subscription to the new
        /// item.
        /// </summary>
        public virtual global::System.Windows.Forms.ToolStripMenuItem LocMessage
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _LocMessage;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                if (_LocMessage != null)
                {
                    _LocMessage.Click -= LocMessage_Click;
                }

                _LocMessage = value;
                if (_LocMessage != null)
                {
                    _LocMessage.Click += LocMessage_Click;
                }
            }
        }

        /// <summary>
        /// Menu item wired to NetMessage_Click with the detach, store, attach order.
        /// </summary>
        public virtual global::System.Windows.Forms.ToolStripMenuItem NetMessage
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _NetMessage;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                if (_NetMessage != null)
                {
                    _NetMessage.Click -= NetMessage_Click;
                }

                _NetMessage = value;
                // Null leaves NetMessage_Click with no subscription through this property.
                if (_NetMessage != null)
                {
                    _NetMessage.Click += NetMessage_Click;
                }
            }
        }

        /// <summary>
        /// Menu item with a plain store and no Click wiring here.
        /// </summary>
        public virtual global::System.Windows.Forms.ToolStripMenuItem Speech
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Speech;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Speech = value;
            }
        }

        /// <summary>
        /// Menu item wired to ChangeConnection_Click; the handler follows whichever item is
        /// assigned.
        /// </summary>
        public virtual global::System.Windows.Forms.ToolStripMenuItem ChangeConnection
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ChangeConnection;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                // Removal is skipped on the first assignment, when the field is null.
                if (_ChangeConnection != null)
                {
                    _ChangeConnection.Click -= ChangeConnection_Click;
                }

                _ChangeConnection = value;
                if (_ChangeConnection != null)
                {
                    _ChangeConnection.Click += ChangeConnection_Click;
                }
            }
        }

        /// <summary>
        /// Menu item wired to Passw_Click using the same handler swap.
        /// </summary>
        public virtual global::System.Windows.Forms.ToolStripMenuItem Passw
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Passw;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                if (_Passw != null)
                {
                    _Passw.Click -= Passw_Click;
                }

                _Passw = value;
                if (_Passw != null)
                {
                    _Passw.Click += Passw_Click;
                }
            }
        }

        /// <summary>
        /// Menu item wired to NumTrans_Click.
        /// </summary>
        public virtual global::System.Windows.Forms.ToolStripMenuItem NumTrans
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _NumTrans;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                if (_NumTrans != null)
                {
                    _NumTrans.Click -= NumTrans_Click;
                }

                _NumTrans = value;
                if (_NumTrans != null)
                {
                    _NumTrans.Click += NumTrans_Click;
                }
            }
        }

        /// <summary>
        /// Menu item wired to ReadTrans_Click; reassigning the same item keeps a single
        /// subscription.
        /// </summary>
        public virtual global::System.Windows.Forms.ToolStripMenuItem ReadTrans
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ReadTrans;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                if (_ReadTrans != null)
                {
                    _ReadTrans.Click -= ReadTrans_Click;
                }

                _ReadTrans = value;
                if (_ReadTrans != null)
                {
                    _ReadTrans.Click += ReadTrans_Click;
                }
            }
        }

        /// <summary>
        /// Menu item wired to Deletetrans_Click, with the old item unhooked before the new one is
        /// hooked.
        /// </summary>
        public virtual global::System.Windows.Forms.ToolStripMenuItem Deletetrans
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Deletetrans;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                if (_Deletetrans != null)
                {
                    _Deletetrans.Click -= Deletetrans_Click;
                }

                _Deletetrans = value;
                // Only a non-null item is subscribed, so storing null disconnects the handler.
                if (_Deletetrans != null)
                {
                    _Deletetrans.Click += Deletetrans_Click;
                }
            }
        }

        /// <summary>
        /// Menu item with a plain store; no Click handler is attached by this property.
        /// </summary>
        public virtual global::System.Windows.Forms.ToolStripMenuItem AuxMem
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _AuxMem;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _AuxMem = value;
            }
        }

        /// <summary>
        /// Menu item wired to Photo_Click through the same swap pattern.
        /// </summary>
        public virtual global::System.Windows.Forms.ToolStripMenuItem Photo
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Photo;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                if (_Photo != null)
                {
                    _Photo.Click -= Photo_Click;
                }

                _Photo = value;
                if (_Photo != null)
                {
                    _Photo.Click += Photo_Click;
                }
            }
        }

        /// <summary>
        /// Menu item wired to PhotoWS_Click; its subscription is kept apart from Photo's, so each
        /// item reaches only its own handler.
        /// </summary>
        public virtual global::System.Windows.Forms.ToolStripMenuItem PhotoWS
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _PhotoWS;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                if (_PhotoWS != null)
                {
                    _PhotoWS.Click -= PhotoWS_Click;
                }

                _PhotoWS = value;
                if (_PhotoWS != null)
                {
                    _PhotoWS.Click += PhotoWS_Click;
                }
            }
        }

        /// <summary>
        /// Menu item wired to FrameCap_Click.
        /// </summary>
        public virtual global::System.Windows.Forms.ToolStripMenuItem FrameCap
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _FrameCap;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                if (_FrameCap != null)
                {
                    _FrameCap.Click -= FrameCap_Click;
                }

                _FrameCap = value;
                if (_FrameCap != null)
                {
                    _FrameCap.Click += FrameCap_Click;
                }
            }
        }

        /// <summary>
        /// Menu item wired to Capture_Renamed_Click; the handler name follows the property name
        /// exactly as written.
        /// </summary>
        public virtual global::System.Windows.Forms.ToolStripMenuItem Capture_Renamed
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Capture_Renamed;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                // The old item must be unhooked here, before its reference is overwritten below.
                if (_Capture_Renamed != null)
                {
                    _Capture_Renamed.Click -= Capture_Renamed_Click;
                }

                _Capture_Renamed = value;
                if (_Capture_Renamed != null)
                {
                    _Capture_Renamed.Click += Capture_Renamed_Click;
                }
            }
        }

        /// <summary>
        /// Menu item wired to Upper_Click with the detach, store, attach order.
        /// </summary>
        public virtual global::System.Windows.Forms.ToolStripMenuItem Upper
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Upper;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                if (_Upper != null)
                {
                    _Upper.Click -= Upper_Click;
                }

                _Upper = value;
                if (_Upper != null)
                {
                    _Upper.Click += Upper_Click;
                }
            }
        }

        /// <summary>
        /// Menu item wired to Lower_Click; replacing it moves the single subscription to the new
        /// item.
        /// </summary>
        public virtual global::System.Windows.Forms.ToolStripMenuItem Lower
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Lower;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                if (_Lower != null)
                {
                    _Lower.Click -= Lower_Click;
                }

                _Lower = value;
                // Null leaves Lower_Click unsubscribed through this property.
                if (_Lower != null)
                {
                    _Lower.Click += Lower_Click;
                }
            }
        }

        /// <summary>
        /// Menu item with a plain store; like Rete, Speech and AuxMem, it gets no Click wiring from
        /// its property.
        /// </summary>
        public virtual global::System.Windows.Forms.ToolStripMenuItem Video
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Video;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [global::System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Video = value;
            }
        }
    }
}
