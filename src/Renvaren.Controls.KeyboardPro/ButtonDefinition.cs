namespace Renvaren.Controls.KeyboardPro
{
	/// <summary>
	/// One key of a skin to override: the row OverrideButtons sends for it.
	/// </summary>
	public class ButtonDefinition
	{
		public string SkinID;
		public int ScanCode;
		public char Character;
		public char HoldChar;
		public char ShiftChar;
		public string AdvChars;
		public string AdvShiftChars;
	}
}
