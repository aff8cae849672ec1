namespace Renvaren.Controls.KeyboardPro
{
	using System;
	using System.Runtime.InteropServices;

	/// <summary>
	/// A named button of the panel's skin: its callback, label, enabled and preview state, sent to
	/// the panel while the owning component is active.
	/// </summary>
	public class SkinButton : IDisposable
	{
		readonly string m_Name;
		GCHandle m_CallbackHandle;
		IntPtr m_CallbackPointer = IntPtr.Zero;

		internal SkinButton(string name)
		{
			m_Name = name;
			Enabled = true;
		}

		public string Name { get { return m_Name; } }
		public string Label { get; set; }
		public bool Enabled { get; set; }
		public bool DisablePreview { get; set; }

		/// ===============================================================================
		public void SetCallback(KeyboardPro.ButtonCallback callback)
		{
			ResetCallback();
			if (callback != null)
			{
				m_CallbackHandle = GCHandle.Alloc(callback);
				m_CallbackPointer = Marshal.GetFunctionPointerForDelegate(callback);
			}
		}

		public void ResetCallback()
		{
			if (m_CallbackHandle.IsAllocated)
			{
				m_CallbackHandle.Free();
			}
			m_CallbackPointer = IntPtr.Zero;
		}

		/// <summary>Registers the callback for this button, or removes it.</summary>
		internal void RegisterCallback(bool activate)
		{
			if (KeyboardPro._ActiveMode && (m_CallbackPointer != IntPtr.Zero || !activate))
			{
				KeyboardProWrapper.RegisterButtonCallback(m_Name, activate ? m_CallbackPointer : IntPtr.Zero, 0);
			}
		}

		/// <summary>Sends "name,label"; deactivating sends the name alone, back to the skin's label.</summary>
		internal void RefreshLabel(bool activate)
		{
			if (Label != null)
			{
				KeyboardPro.SetParam(SetParamCodesFlag.SP_SetButtonLabel, m_Name + (activate ? "," + Label : ""));
			}
		}

		internal void RefreshEnabled(bool activate)
		{
			if (!Enabled)
			{
				KeyboardPro.SetParam(SetParamCodesFlag.SP_DisableButton, m_Name + "," + (activate ? "1" : "0"));
			}
		}

		internal void RefreshDisablePreview(bool activate)
		{
			if (DisablePreview)
			{
				KeyboardPro.SetParam(SetParamCodesFlag.SP_DisableButtonPreview, m_Name + "," + (activate ? "1" : "0"));
			}
		}

		public void Dispose()
		{
			ResetCallback();
		}
	}
}
