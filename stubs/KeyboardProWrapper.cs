// STAND-IN: the device's native keyboard panel (the input-method window of the handheld) is not
// rebuilt. This plain stand-in, compiled into the KeyboardPro component, makes the panel an empty
// window with no keys; it shows, hides, moves and resizes like the panel, keeps the last value
// sent for each parameter and answers the component's questions from them.
namespace Renvaren.Controls.KeyboardPro
{
	using System;
	using System.Collections.Generic;
	using System.Drawing;
	using System.Windows.Forms;

	internal static class KeyboardProWrapper
	{
		static Form s_Window;
		static IntPtr s_Owner = IntPtr.Zero;

		/// <summary>The last value sent for each code.</summary>
		internal static readonly Dictionary<SetParamCodesFlag, string> Params = new Dictionary<SetParamCodesFlag, string>();
		/// <summary>Registered button callbacks by button name ("" for the global one).</summary>
		internal static readonly Dictionary<string, IntPtr> ButtonCallbacks = new Dictionary<string, IntPtr>();
		internal static IntPtr TypingCallback = IntPtr.Zero;

		internal static void OnInitComponent(IntPtr formHandle)
		{
			s_Owner = formHandle;
		}

		internal static IntPtr CreateIMWindow(IntPtr parent, IntPtr instance, string language, string skin)
		{
			Params.Clear();
			Params[SetParamCodesFlag.SP_Language] = language;
			Params[SetParamCodesFlag.SP_Skin] = skin;
			s_Window = new Form { FormBorderStyle = FormBorderStyle.None, ShowInTaskbar = false, TopMost = true, StartPosition = FormStartPosition.Manual, Size = new Size(240, 80), BackColor = SystemColors.ControlDark };
			return s_Window.Handle;
		}

		static Form Window(IntPtr h)
		{
			return s_Window != null && s_Window.Handle == h ? s_Window : null;
		}

		internal static void DestroyIMWindow(IntPtr h)
		{
			Form w = Window(h);
			if (w != null)
			{
				w.Dispose();
				s_Window = null;
			}
		}

		internal static void ShowIMWindow(IntPtr h, int show)
		{
			Form w = Window(h);
			if (w != null) w.Visible = show != 0;
		}

		internal static void EnableIMWindow(IntPtr h, bool enable)
		{
			Form w = Window(h);
			if (w != null) w.Enabled = enable;
		}

		internal static int IsWindowVisible(IntPtr h)
		{
			Form w = Window(h);
			return w != null && w.Visible ? 1 : 0;
		}

		/// <summary>Pos moves to the point; the others to the top or bottom of the owner form (or first open form) or screen.</summary>
		internal static void MoveIMWindow(IntPtr h, PanelPlacementType placement, Point p)
		{
			Form w = Window(h);
			if (w == null) return;
			Control owner = Control.FromHandle(s_Owner);
			foreach (Form f in Application.OpenForms)
				if (owner == null && f != w && f.Visible) owner = f;
			Rectangle area = owner == null || placement == PanelPlacementType.ScreenBottom ? Screen.PrimaryScreen.WorkingArea : owner.RectangleToScreen(owner.ClientRectangle);
			if (placement == PanelPlacementType.Pos)
				w.Location = p;
			else if (placement == PanelPlacementType.FormTop)
				w.Location = new Point(area.Left, area.Top);
			else
				w.Location = new Point(area.Left, area.Bottom - w.Height);
		}

		internal static void ResizeIMWindow(IntPtr h, Size size)
		{
			Form w = Window(h);
			if (w != null) w.Size = size;
		}

		internal static void GetWindowRect(IntPtr h, ref RECT r)
		{
			Form w = Window(h);
			if (w == null) return;
			r.left = w.Left;
			r.top = w.Top;
			r.right = w.Right;
			r.bottom = w.Bottom;
		}

		internal static int SetParam(SetParamCodesFlag code, string val)
		{
			Params[code] = val;
			return 1;
		}

		internal static int GetParam(GetParamCodesFlag code, IntPtr buffer, int size)
		{
			string v;
			if (code == GetParamCodesFlag.GP_SymbolSet && Params.TryGetValue(SetParamCodesFlag.SP_SymbolSet, out v)) return int.Parse(v);
			if (code == GetParamCodesFlag.GP_KeyState && Params.TryGetValue(SetParamCodesFlag.SP_KeyState, out v)) return int.Parse(v);
			return code == GetParamCodesFlag.GP_Version ? 1 : 0;
		}

		internal static string GetLayout()
		{
			string v;
			return Params.TryGetValue(SetParamCodesFlag.SP_Layout, out v) ? v : null;
		}

		internal static int RegisterButtonCallback(string button, IntPtr callback, int flags)
		{
			if (callback == IntPtr.Zero) ButtonCallbacks.Remove(button ?? "");
			else ButtonCallbacks[button ?? ""] = callback;
			return 1;
		}

		internal static int RegisterTypingCallback(IntPtr callback)
		{
			TypingCallback = callback;
			return 1;
		}
	}
}
