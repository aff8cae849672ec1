/*
 * Holds the option enums whose values are sent to the panel as integer text, the internal
 * parameter codes for the wrapper's SetParam and GetParam, and the RECT filled by GetWindowRect.
 */
namespace Renvaren.Controls.KeyboardPro
{
	using System.Runtime.InteropServices;

	/// <summary>
	/// Bit flags that combine; for example, Shift|Ctrl is 3 and Shift|Caps is 9.
	/// </summary>
	public enum KeyStateFlags
	{
		None   = 0x0,
		Shift  = 0x1,
		Ctrl   = 0x2,
		Alt    = 0x4,
		Caps   = 0x8
	}

	public enum PreviewModeType
	{
		NoPreview,
		FloatingPreview,
		CenterPreview
	}

	public enum GestureModeType
	{
		NoGestures,
		SlidingPanels,
		AdvGestures
	}

	internal enum SetParamCodesFlag
	{
		SP_None = 0,
		SP_Language,
		SP_Skin,
		SP_Layout,
		SP_TapNotification,
		SP_PreviewMode,
		SP_GestureMode,
		SP_OverrideButtons,
		SP_OverrideSymbols,
		SP_DisableChars,
		SP_VibrateLED,
		SP_SipButton,
		SP_AllowFxEdit,
		SP_SetButtonLabel,
		SP_DisableButton,
		SP_DisableButtonPreview,
		SP_SymbolSet,
		SP_KeyState,

		/// <summary>
		/// SetFxPhrase adds the phrase position to this base value.
		/// </summary>
		SP_SetFX = 0x10000,
	}

	internal enum GetParamCodesFlag
	{
		GP_Version = 0,
		GP_Layout,
		GP_SymbolSet,
		GP_KeyState
	}

	public enum PanelPlacementType
	{
		FormBottom,
		FormTop,
		Pos,
        Auto,
        ScreenBottom
	}

	public enum ButtonCallbackResult
	{
		Unhandled = 0,
		Handled = 1
	}

	public enum ButtonPressType
	{
		Click = 0,
		Hold = 1
	}

	/// <summary>
	/// Sequential layout keeps the field order left, top, right, bottom for the native call.
	/// </summary>
	[StructLayout(LayoutKind.Sequential)]
	internal struct RECT
	{
		public int left;
		public int top;
		public int right;
		public int bottom;
	}
}
