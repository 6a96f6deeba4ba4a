// Stand-in for the Visual Basic 6 compatibility library (Microsoft.VisualBasic.Compatibility.VB6),
// which cannot be had here: the control arrays and Support members that TestXComm31 uses.
// A control array maps each element to its index (SetIndex, GetIndex, the indexer) and raises the
// events of its elements with the element as sender.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Microsoft.VisualBasic.Compatibility.VB6
{
	public abstract class BaseControlArray<T> : Component, ISupportInitialize where T : class
	{
		private readonly Dictionary<short, T> items = new Dictionary<short, T>();
		private readonly Dictionary<T, short> indexes = new Dictionary<T, short>();

		protected BaseControlArray()
		{
		}

		protected BaseControlArray(IContainer Container)
		{
			Container.Add(this);
		}

		public T this[short Index]
		{
			get { return items[Index]; }
		}

		public void SetIndex(T o, short Index)
		{
			items[Index] = o;
			indexes[o] = Index;
			HookUpEvents(o);
		}

		public short GetIndex(T o)
		{
			return indexes[o];
		}

		protected abstract void HookUpEvents(T o);

		void ISupportInitialize.BeginInit()
		{
		}

		void ISupportInitialize.EndInit()
		{
		}
	}

	public class LabelArray : BaseControlArray<Label>
	{
		public event EventHandler Click;

		public LabelArray() { }
		public LabelArray(IContainer Container) : base(Container) { }

		/// <summary>
		/// Each array in this stub forwards only the one event it declares, unlike the library's
		/// control arrays, which expose and forward many events of their elements.
		/// </summary>
		protected override void HookUpEvents(Label o)
		{
			o.Click += (sender, e) => Click?.Invoke(sender, e);
		}
	}

	public class TextBoxArray : BaseControlArray<TextBox>
	{
		public event KeyEventHandler KeyDown;

		public TextBoxArray() { }
		public TextBoxArray(IContainer Container) : base(Container) { }

		protected override void HookUpEvents(TextBox o)
		{
			o.KeyDown += (sender, e) => KeyDown?.Invoke(sender, e);
		}
	}

	public class ToolStripMenuItemArray : BaseControlArray<ToolStripMenuItem>
	{
		public event EventHandler Click;

		public ToolStripMenuItemArray() { }
		public ToolStripMenuItemArray(IContainer Container) : base(Container) { }

		protected override void HookUpEvents(ToolStripMenuItem o)
		{
			o.Click += (sender, e) => Click?.Invoke(sender, e);
		}
	}

	public class CheckBoxArray : BaseControlArray<CheckBox>
	{
		public event EventHandler CheckedChanged;

		public CheckBoxArray() { }
		public CheckBoxArray(IContainer Container) : base(Container) { }

		protected override void HookUpEvents(CheckBox o)
		{
			o.CheckedChanged += (sender, e) => CheckedChanged?.Invoke(sender, e);
		}
	}

	public class RadioButtonArray : BaseControlArray<RadioButton>
	{
		public event EventHandler CheckedChanged;

		public RadioButtonArray() { }
		public RadioButtonArray(IContainer Container) : base(Container) { }

		protected override void HookUpEvents(RadioButton o)
		{
			o.CheckedChanged += (sender, e) => CheckedChanged?.Invoke(sender, e);
		}
	}

	public static class Support
	{
		// A twip is 1/1440 inch: the conversions go through the screen's resolution.
		private static float Dpi(bool x)
		{
			using (Graphics g = Graphics.FromHwnd(IntPtr.Zero))
			{
				return x ? g.DpiX : g.DpiY;
			}
		}

		public static double PixelsToTwipsX(double X) { return X * 1440.0 / Dpi(true); }
		public static double PixelsToTwipsY(double Y) { return Y * 1440.0 / Dpi(false); }
		public static double TwipsToPixelsX(double X) { return X * Dpi(true) / 1440.0; }
		public static double TwipsToPixelsY(double Y) { return Y * Dpi(false) / 1440.0; }

		/// <summary>
		/// DayOfWeek and WeekOfYear are ignored in this stub, unlike the library's Format, which
		/// applies them to week-based format characters.
		/// </summary>
		public static string Format(object Expression, string Style = "", FirstDayOfWeek DayOfWeek = FirstDayOfWeek.Sunday, FirstWeekOfYear WeekOfYear = FirstWeekOfYear.Jan1)
		{
			return Strings.Format(Expression, Style);
		}
	}
}
