namespace Renvaren.Controls.KeyboardPro
{
	using System;
	using System.Collections;
	using System.Collections.Generic;

	/// <summary>
	/// The skin buttons of one component by name; an entry is made on first use.
	/// </summary>
	public class SkinButtonCollection : IEnumerable, IDisposable
	{
		Dictionary<string, SkinButton> m_Buttons = new Dictionary<string, SkinButton>();

		public SkinButton this[string button]
		{
			get
			{
				SkinButton b;
				if (!m_Buttons.TryGetValue(button, out b))
				{
					b = new SkinButton(button);
					m_Buttons.Add(button, b);
				}
				return b;
			}
		}

		public IEnumerator GetEnumerator()
		{
			return m_Buttons.Values.GetEnumerator();
		}

		public void Dispose()
		{
			foreach (SkinButton b in m_Buttons.Values)
			{
				b.Dispose();
			}
			m_Buttons.Clear();
		}
	}
}
