/*
 * Drives one native input-panel window that all instances share. The static handle s_Panel is
 * created by the first Show and counted by s_PanelRef, while each instance keeps its own copy of
 * language, skin, layout and other settings in the _Form* fields. Attach wires a form's Activated,
 * Deactivate and Closed events, so the instance whose form is active becomes s_ActiveComponent.
 * Activate pushes that instance's settings, size, placement and callbacks onto the shared panel,
 * and Deactivate saves layout and key state back and unregisters the callbacks. Static fields such
 * as _Language and _Skin mirror what the panel currently holds, so setters call the wrapper only
 * when a value differs.
 */
namespace Renvaren.Controls.KeyboardPro
{
	using System;
	using System.Drawing;
	using System.Windows.Forms;
	using System.ComponentModel;
	using System.Runtime.InteropServices;
	using System.Collections.Generic;

	public class KeyboardPro : Component
	{
		public KeyboardPro()
		{
			InitializeComponent();

			// With no form given, no handle is recorded, so the wrapper's init receives
			// IntPtr.Zero.
			OnInitComponent(null);
		}

		public KeyboardPro(Form parentForm)
		{
			InitializeComponent();

			OnInitComponent(parentForm);
		}

		public KeyboardPro(IContainer container)
		{
			// Adding to the container first lets the container dispose this component along with
			// its other members.
			container.Add(this);

			InitializeComponent();

			OnInitComponent(null);
		}

		public KeyboardPro(Form parentForm, IContainer container)
		{
			container.Add(this);

			InitializeComponent();

			OnInitComponent(parentForm);
		}

		/// <summary>
		/// The form is attached before the wrapper's init so that its handle, when already
		/// recorded, is the first entry of _FormHandles and is the one passed to init. Nothing
		/// happens at all outside active mode.
		/// </summary>
		void OnInitComponent(Form parentForm)
		{
			if (_ActiveMode)
			{
				if (parentForm != null)
				{
					Attach(parentForm);
				}

				KeyboardProWrapper.OnInitComponent(_FormHandles.Count > 0 ? _FormHandles[0] : IntPtr.Zero);
			}
		}

		/// <summary>
		/// Handlers are removed only from handles that still resolve to a live Form. DestroyPanel
		/// then drops this instance's reference to the shared panel. The callback GCHandles are
		/// freed only once s_Panel is zero, which means the last reference destroyed the window;
		/// while another instance still holds the panel they stay allocated.
		/// </summary>
		protected override void Dispose(bool disposing)
		{
			if (disposing && m_SkinButtons != null)
			{
				m_SkinButtons.Dispose();
			}

			// The forms attached may outlive this instance, so their events stop reaching it.
			if (disposing)
			{
				foreach (IntPtr h in _FormHandles)
				{
					Form form = Control.FromHandle(h) as Form;
					if (form != null)
					{
						form.Activated -= new EventHandler(parent_Activated);
						form.Deactivate -= new EventHandler(parent_Deactivate);
						form.Closed -= new EventHandler(parent_Closed);
					}
				}
			}

			DestroyPanel();

			if (disposing && components != null) components.Dispose();

            if (s_Panel == IntPtr.Zero)
            {
                if (m_ButtonCallbackHandle.IsAllocated)
                {
                    m_ButtonCallbackHandle.Free();
                }

                if (m_TypingCallbackHandle.IsAllocated)
                {
                    m_TypingCallbackHandle.Free();
                }
            }

			base.Dispose( disposing );

			// Cleared after base.Dispose, so a later SkinButtons read builds a fresh collection.
			m_SkinButtons = null;
		}

		/// <summary>
		/// Releases this instance's reference. For example, with two instances showing, s_PanelRef
		/// is 2: the first release leaves 1 and keeps the window, and the second reaches 0, clears
		/// the key state, destroys the window and marks it hidden.
		/// </summary>
		void DestroyPanel()
		{
			if (_Panel != IntPtr.Zero)
			{
				if (s_Panel != IntPtr.Zero)
				{
                    if (--s_PanelRef <= 0)
                    {
                        KeyState = KeyStateFlags.None;
                        KeyboardProWrapper.DestroyIMWindow(s_Panel);
                        s_Panel = IntPtr.Zero;
                        _Visible = false;
                    }
				}

				_Panel = IntPtr.Zero;
			}
		}

		/// <summary>
		/// Defaults are used both for the static panel mirror and for each instance's per-form
		/// settings.
		/// </summary>
		private const string DefaultLanguage = "English";
		private const string DefaultLayout = "Layout_Text";
		private const string DefaultSkin = "Default";
		private const string DefaultTapNotification = "Vibrate";
		private const PreviewModeType DefaultPreviewMode = PreviewModeType.FloatingPreview;
		private const GestureModeType DefaultGestureMode = GestureModeType.SlidingPanels;
		private const bool DefaultDisableFxEdit = false;

		/// <summary>
		/// Shared native window handle; zero until the first successful Show and again after the
		/// last reference is released.
		/// </summary>
		private static IntPtr s_Panel = IntPtr.Zero;
		/// <summary>
		/// Number of instances whose _Panel currently equals s_Panel.
		/// </summary>
		private static int s_PanelRef = 0;
		/// <summary>
		/// Last known visibility of the shared window, refreshed through the Visible getter;
		/// VisibilityChanged compares against it.
		/// </summary>
		private static bool _Visible = false;
		/// <summary>
		/// Instance whose form is active and whose settings and callbacks are applied to the panel;
		/// null when none is.
		/// </summary>
		private static KeyboardPro s_ActiveComponent = null;
		/// <summary>
		/// These statics record what the shared panel is taken to hold. Setters compare against
		/// them to avoid repeating native calls.
		/// </summary>
		private static string _Language = DefaultLanguage;
		private static string _Layout = DefaultLayout;
		private static string _Skin = DefaultSkin;
		private static string _TapNotification = DefaultTapNotification;
		private static PreviewModeType _PreviewMode = DefaultPreviewMode;
		private static GestureModeType _GestureMode = DefaultGestureMode;
		private static bool _DisableFxEdit = DefaultDisableFxEdit;

		/// <summary>
		/// Placement and point are stored even without a panel, so ResetFormParams can apply them
		/// later.
		/// </summary>
		private PanelPlacementType _Placement = PanelPlacementType.FormBottom;
		private Point _PlacementPoint = Point.Empty;

		/// <summary>
		/// This instance's copy of s_Panel; non-zero exactly while it is counted in s_PanelRef.
		/// </summary>
		private IntPtr _Panel = IntPtr.Zero;
		/// <summary>
		/// Whether this instance last asked for the panel to be shown; the Visible getter also
		/// overwrites it.
		/// </summary>
		private bool _VisibleAtForm = false;
		/// <summary>
		/// Handles of attached forms; the first one is passed to the wrapper's init and to the SIP
		/// button parameter.
		/// </summary>
		private List<IntPtr> _FormHandles = new List<IntPtr>();
		/// <summary>
		/// A (0,0) size means no size was ever requested, and ResetFormParams then leaves the
		/// panel's size alone.
		/// </summary>
		private Size _Size = new Size(0, 0);
		/// <summary>
		/// Per-form settings restored onto the shared panel each time this instance becomes active.
		/// </summary>
		private bool _FormDisableFxEdit = DefaultDisableFxEdit;
		private string _FormLanguage = DefaultLanguage;
		private string _FormLayout = DefaultLayout;
		private string _FormSkin = DefaultSkin;
		private string _FormTapNotification = DefaultTapNotification;
		private PreviewModeType _FormPreviewMode = DefaultPreviewMode;
		private GestureModeType _FormGestureMode = DefaultGestureMode;
		private KeyStateFlags _FormKeyState = KeyStateFlags.None;

		/// ===============================================================================
		void ResetFormParams()
		{
			if (_Panel != IntPtr.Zero)
			{
				if (Skin != _FormSkin)
				{
					Skin = _FormSkin;
				}
				if (Language != _FormLanguage)
				{
					Language = _FormLanguage;
				}
				if (Layout != _FormLayout)
				{
					Layout = _FormLayout;
				}
				if (TapNotification != _FormTapNotification)
				{
					TapNotification = _FormTapNotification;
				}
				if (PreviewMode != _FormPreviewMode)
				{
					PreviewMode = _FormPreviewMode;
				}
				if (GestureMode != _FormGestureMode)
				{
					GestureMode = _FormGestureMode;
				}
				if (DisableFxEdit != _FormDisableFxEdit)
				{
					DisableFxEdit = _FormDisableFxEdit;
				}
				if (KeyState != _FormKeyState)
				{
					KeyState = _FormKeyState;
				}
				// Example: _Size (0,0) skips the resize, while (240,80) resizes to 240 by 80.
				if (_Size.Width != 0 || _Size.Height != 0)
				{
					Resize(_Size);
				}
				// Placement is always reapplied, by default FormBottom at Point.Empty.
				Move(_Placement, _PlacementPoint);
				ActivateButtonCallbacks(true);
				ActivateButtonLabels(true);
				ActivateButtonStates(true);
				// Pushed directly because the Enabled setter does nothing when the value is
				// unchanged, while the shared window may still carry another instance's state.
				KeyboardProWrapper.EnableIMWindow(_Panel, _Enabled);
			}
		}
		/// ===============================================================================
		void ActivateButtonLabels(bool activate)
		{
			if (m_SkinButtons != null && _Panel != IntPtr.Zero)
			{
				foreach(SkinButton b in m_SkinButtons)
				{
					b.RefreshLabel(activate);
				}
			}
		}
		/// ===============================================================================
		void ActivateButtonStates(bool activate)
		{
			if (m_SkinButtons != null && _Panel != IntPtr.Zero)
			{
				foreach(SkinButton b in m_SkinButtons)
				{
					b.RefreshEnabled(activate);
					b.RefreshDisablePreview(activate);
				}
			}
		}
	
		/// ===============================================================================
		/// ===============================================================================
		[Obsolete("Use Attach method instead")]
		public void Create(Form parent)
		{
			Attach(parent);
		}
		/// ===============================================================================
		public void Attach(Form form)
		{
			IntPtr h = form.Handle;
			if (!_FormHandles.Contains(h))
			{
				form.Activated += new EventHandler(parent_Activated);
				form.Deactivate += new EventHandler(parent_Deactivate);
				form.Closed += new EventHandler(parent_Closed);

                if (h == IntPtr.Zero)
                {
                    form.HandleCreated += new EventHandler(parent_HandleCreated);
                }
                else
                {
                    _FormHandles.Add(h);
                }
			}
		}
		/// ===============================================================================
		void parent_Closed(object sender, EventArgs e)
		{
			if (m_SkinButtons != null)
			{
                if (s_PanelRef > 1)
                {
                    ActivateButtonLabels(false);
                    ActivateButtonStates(false);
                }

				m_SkinButtons.Dispose();
				m_SkinButtons = null;
			}
		}
		/// ===============================================================================
		void parent_HandleCreated(object sender, EventArgs e)
		{
			_FormHandles.Add(((Control)sender).Handle);
			if (_Visible)
			{
				Show(true);
            }
		}
		/// ===============================================================================
		void parent_Activated(object sender, EventArgs e)
		{
			Activate();

			if (_VisibleAtForm != this.Visible)
			{
				Show(_VisibleAtForm);
			}

			// With AutoHideSipButton set, which is the default, the SIP button is hidden every
			// time the form is activated.
			if(_AutoHideSipButton)
			{
				ShowSipButton(false);
			}
		}
		/// ===============================================================================
		void parent_Deactivate(object sender, EventArgs e)
		{
			Deactivate();
		}

		/// ===============================================================================
		void Activate()
		{
			if (s_ActiveComponent == this)
			{
				return;
			}

			if (s_ActiveComponent != null)
			{
				s_ActiveComponent.Deactivate();
			}

			s_ActiveComponent = this;

			ResetFormParams();
		}

		/// ===============================================================================
		void Deactivate()
		{	
			if (s_ActiveComponent == this)
			{
				_FormLayout = Layout;
				_FormKeyState = KeyState;

				ActivateButtonCallbacks(false);
				ActivateButtonStates(false);
				ActivateButtonLabels(false);
				if (Visible && _Panel != IntPtr.Zero)
				{
					KeyboardProWrapper.ShowIMWindow(_Panel, 0);
				}
				s_ActiveComponent = null;
			}
		}

		/// ===============================================================================
		internal static int SetParam(SetParamCodesFlag code, string val)
		{
			if (!_ActiveMode)
			{
				return 0;
			}

			return KeyboardProWrapper.SetParam(code, val);
		}

		/// ===============================================================================
		public void Show(bool show)
		{
			if (show && _FormHandles.Count == 0)
			{
				throw new System.InvalidOperationException("KeyboardPro component window was not created.\n Call \"Attach\" method first or pass a Form object into the constructor.");
			}
			_VisibleAtForm = show;
			bool oldvis = _Visible;

            if (show)
            {
                if (_Panel == IntPtr.Zero)
                {
                    if (s_Panel == IntPtr.Zero)
                    {
                        s_Panel = KeyboardProWrapper.CreateIMWindow(IntPtr.Zero, IntPtr.Zero, _FormLanguage, _FormSkin);
                        if (s_Panel != IntPtr.Zero)
                        {
                            _Language = _FormLanguage;
                            _Skin = _FormSkin;
                            _Layout = DefaultLayout;
                            _TapNotification = DefaultTapNotification;
                            _PreviewMode = DefaultPreviewMode;
                            _GestureMode = DefaultGestureMode;
                            _DisableFxEdit = false;

                            // A new window is disabled at once when this instance is disabled.
                            if (!_Enabled)
                                KeyboardProWrapper.EnableIMWindow(s_Panel, false);
                        }
                    }

                    if (s_Panel != IntPtr.Zero)
                    {
                        _Panel = s_Panel;
                        s_PanelRef++;
                        // Activate already calls ResetFormParams. The else branch covers an
                        // instance that was active before it held the panel, when ResetFormParams
                        // had nothing to apply.
                        if (s_ActiveComponent != this)
                        {
                            Activate();
                        }
                        else
                        {
                            ResetFormParams();
                        }
                    }
                }

                if (_Panel != IntPtr.Zero)
                {
                    KeyboardProWrapper.ShowIMWindow(_Panel, 1);
                    _Visible = Visible;
                }
            }
            else if (_Panel != IntPtr.Zero)
            {
                KeyboardProWrapper.ShowIMWindow(_Panel, 0);
                _Visible = Visible;
            }
			if (VisibilityChanged != null && oldvis != _Visible)
			{
				VisibilityChanged(this, EventArgs.Empty);
			}
		}

		/// ===============================================================================
		void Move(PanelPlacementType placement, Point p)
		{
			if (_Panel != IntPtr.Zero)
			{
				KeyboardProWrapper.MoveIMWindow(_Panel, placement, p);
			}
			_Placement = placement;
			_PlacementPoint = p;
		}

		/// ===============================================================================
		void Resize(Size sz)
		{
			if (_Panel != IntPtr.Zero)
			{
				KeyboardProWrapper.ResizeIMWindow(_Panel, sz);
			}
			_Size = sz;
		}

		/// ===============================================================================
		public void SetTextLayout()
		{
			Layout = DefaultLayout;
		}

		/// ===============================================================================
		public void SetNumLayout()
		{
			Layout = "Layout_Num";
		}

		/// ===============================================================================
		static string EncodeLangString(string s)
		{
			if (s == null)
			{
				return "";
			}

			string ds = s.Replace("\"", "\\\"");
			if (ds.Length != s.Length || s.IndexOf(',' ) >= 0)
			{
				ds = "\"" + ds + "\"";
			}
			else
			{
				ds = s;
			}

			return ds;
		}

		/// ===============================================================================
		public void OverrideButton(string skinID, int scanCode, char character, char holdChar, char shiftChar, string advChars, string advShiftChars)
		{
			string d = skinID + "," + scanCode.ToString() +
				"," + EncodeLangString(character.ToString()) +
				"," + EncodeLangString(holdChar.ToString()) +
				"," + EncodeLangString(shiftChar.ToString()) +
				"," + EncodeLangString(advChars) +
				"," + EncodeLangString(advShiftChars) +
				"\r\n";
				
			OverrideButtons(d);
		}

		/// ===============================================================================
		public void OverrideButtons(ButtonDefinition[] buttonDef)
		{
			// Rows are appended in array order, each ending in CRLF; an empty array sends only the
			// header and the default row.
			string overrideDef = "";

			foreach (ButtonDefinition item in buttonDef)
			{
				overrideDef +=
					item.SkinID + "," + item.ScanCode.ToString() +
					"," + EncodeLangString(item.Character.ToString()) +
					"," + EncodeLangString(item.HoldChar.ToString()) +
					"," + EncodeLangString(item.ShiftChar.ToString()) +
					"," + EncodeLangString(item.AdvChars) +
					"," + EncodeLangString(item.AdvShiftChars) +
					"\r\n";
			}

			OverrideButtons(overrideDef);
		}

		/// ===============================================================================
		void OverrideButtons(string keyDefinition)
		{
			string frame = "\xFEFF" + "SkinID,ScanCode,Label,HoldKey,ShiftKey,Keys,ShiftKeys";
			frame += "\r\nEn,,,,,,\r\n";	// Default skin info

			frame += keyDefinition;

			SetParam(SetParamCodesFlag.SP_OverrideButtons, frame);
		}

		/// ===============================================================================
		public void OverrideSymbols(string[,] symbols)
		{
			int charsetCount = symbols.GetLength(1);
			int symbolsCount = symbols.GetLength(0);

			string def = "\xFEFF" + "SymbolID";
			for (int c = 0; c < charsetCount; ++c)
			{
				def += ",Char" + (c + 1).ToString();
			}

			def += "\r\n" + "".PadLeft(charsetCount, ',') + "\r\n";

			for (int i = 0; i < symbolsCount; ++i)
			{
				def += (i + 1).ToString();

				for (int c = 0; c < charsetCount; ++c)
				{
					def += "," + EncodeLangString(symbols[i, c]);
				}

				def += "\r\n";
			}

			SetParam(SetParamCodesFlag.SP_OverrideSymbols, def);
		}

		/// ===============================================================================
		public bool DisableChars(string chars)
		{
			return (SetParam(SetParamCodesFlag.SP_DisableChars, chars) != 0);
		}

		/// ===============================================================================
		public bool SetFxPhrase(int pos, string phrase)
		{
			return (SetParam((SetParamCodesFlag)(((int)SetParamCodesFlag.SP_SetFX)  + pos), phrase) != 0);
		}

		/// ===============================================================================
		public bool SetFxPhrases(string[] phrases)
		{
			bool res = true;
			int i = 0;
			foreach (string phrase in phrases)
			{
				res &= SetFxPhrase(i++, phrase);
			}
			return res;
		}

        #region SIP BUTTON ==============================================================|
        /// ===============================================================================
        public void ShowSipButton(bool show)
        {
			// Sends "handle,1" or "handle,0" with the first form's handle in decimal, or just "1"
			// or "0" when no form is recorded.
			SetParam(SetParamCodesFlag.SP_SipButton, (_FormHandles.Count == 0 ? "" : _FormHandles[0].ToString() + ",") + (show ? "1" : "0"));
        }
		#endregion // SIP BUTTON //

		#region SKIN BUTTON =============================================================|
		public delegate ButtonCallbackResult ButtonCallback(string button);
		public delegate ButtonCallbackResult ButtonCallbackEx(string button, ButtonPressType pressType);

		/// ===============================================================================
		[Obsolete("This method is obsolete. Use SkinButtons[button].SetCallback(callback) instead.")]
		public void RegisterButtonCallback(string button, ButtonCallback callback)
		{
			this.SkinButtons[button].SetCallback(callback);
		}

		[Obsolete("This method is obsolete. Use SkinButtons[button].ResetCallback() instead.")]
		public void UnregisterButtonCallback(string button)
		{
			this.SkinButtons[button].ResetCallback();
		}

		/// <summary>
		/// Keeps the delegate reachable while native code holds the function pointer derived from
		/// it.
		/// </summary>
		GCHandle m_ButtonCallbackHandle;
		IntPtr m_ButtonCallbackPointer = IntPtr.Zero;
		/// ===============================================================================
		public void SetGlobalButtonCallback(ButtonCallbackEx callback)
		{
			if(m_ButtonCallbackHandle.IsAllocated)
			{
				m_ButtonCallbackHandle.Free();
				m_ButtonCallbackPointer = IntPtr.Zero;
			}

			if(callback != null)
			{
				m_ButtonCallbackHandle = GCHandle.Alloc(callback,GCHandleType.Pinned);
				m_ButtonCallbackPointer = Marshal.GetFunctionPointerForDelegate(callback);
			}

			RegisterButtonCallback(m_ButtonCallbackPointer);
		}
		/// ===============================================================================
		void RegisterButtonCallback(IntPtr callbackPtr)
		{
			if (_ActiveMode)
			{
				KeyboardProWrapper.RegisterButtonCallback(null, callbackPtr, 0);
			}
		}
		/// ===============================================================================

		GCHandle m_TypingCallbackHandle;
		IntPtr m_TypingCallbackPointer = IntPtr.Zero;
		public delegate ButtonCallbackResult TypingCallback(int virtualKey, short charCode);
		/// ===============================================================================
		public void SetTypingCallback(TypingCallback callback)
		{
			if (m_TypingCallbackHandle.IsAllocated)
			{
				m_TypingCallbackHandle.Free();
				m_TypingCallbackPointer = IntPtr.Zero;
			}

			if (callback != null)
			{
				m_TypingCallbackHandle = GCHandle.Alloc(callback, GCHandleType.Pinned);
				m_TypingCallbackPointer = Marshal.GetFunctionPointerForDelegate(callback);
			}

			if (_ActiveMode)
			{
				KeyboardProWrapper.RegisterTypingCallback(m_TypingCallbackPointer);
			}
		}

		/// ===============================================================================
		void ActivateButtonCallbacks(bool activate)
		{
			if (_Panel != IntPtr.Zero)
			{
				if (m_SkinButtons != null)
				{
					foreach (SkinButton sb in m_SkinButtons)
					{
						sb.RegisterCallback(activate);
					}
				}

				if (_ActiveMode)
				{
					RegisterButtonCallback(activate ? m_ButtonCallbackPointer : IntPtr.Zero);
					KeyboardProWrapper.RegisterTypingCallback(activate ? m_TypingCallbackPointer : IntPtr.Zero);
				}
			}
		}
		/// ===============================================================================
		public SkinButtonCollection SkinButtons
		{
			get
			{
				if (m_SkinButtons == null)
				{
					m_SkinButtons = new SkinButtonCollection();
				}
				return m_SkinButtons;
			}
		}
		SkinButtonCollection m_SkinButtons = null;
		#endregion // SKIN BUTTON //

		/// ===============================================================================
		public bool Visible
		{
			get
			{
				// Queries the window and, as a side effect, writes both the static _Visible and
				// this instance's _VisibleAtForm.
				return _Visible = (this._VisibleAtForm = _Panel != IntPtr.Zero && KeyboardProWrapper.IsWindowVisible(_Panel) != 0);
			}
			set
			{
				// Ignored outside active mode, so Show and its exception are never reached from
				// here.
				if (_ActiveMode)
				{
					Show(value);
				}
			}
		}

		/// <summary>
		/// Kept per instance; ResetFormParams applies it to the shared window on activation.
		/// </summary>
		bool _Enabled = true;
		/// ===============================================================================
		public bool Enabled
		{
			get
			{
				return _Enabled;
			}
			set
			{
				if (value != _Enabled)
				{
					_Enabled = value;
					if (_ActiveMode && _Panel != IntPtr.Zero)
					{
						KeyboardProWrapper.EnableIMWindow(_Panel, _Enabled);
					}
				}
			}
		}

		/// ===============================================================================
		public string Language
		{
			get
			{
				return _Language;
			}
			// The native call happens only when the value differs from the panel mirror. On
			// failure the mirror keeps its old value, but _FormLanguage still records the request,
			// so the next activation retries it. Labels are refreshed after a successful change.
			set
			{
				if (value != _Language)
				{
					if (!_ActiveMode)
					{
						_Language = value;
					}
					else if (KeyboardProWrapper.SetParam(SetParamCodesFlag.SP_Language, value) != 0)
					{
						_Language = value;
						ActivateButtonLabels(true);
					}
				}
				_FormLanguage = value;
			}
		}

		/// ===============================================================================
		public string Skin
		{
			get
			{
				return _Skin;
			}
			// A successful skin change resets the cached layout to the default, then registers
			// callbacks and button states again.
			set
			{
				if (value != _Skin)
				{
					if (!_ActiveMode)
					{
						_Skin = value;
					}
					else if (KeyboardProWrapper.SetParam(SetParamCodesFlag.SP_Skin, value) != 0)
					{
						_Skin = value;
						_Layout = DefaultLayout;
						ActivateButtonCallbacks(true);
						ActivateButtonStates(true);
					}
				}
				_FormSkin = value;
			}
		}

		/// ===============================================================================
		public string Layout
		{
			// The wrapper is asked for the layout on every read; when it returns null, the cached
			// value is used.
			get
			{
				string s = KeyboardProWrapper.GetLayout();
				if (s != null)
				{
					_Layout = s;
				}
				return _Layout;
			}
			set
			{
				// There is no equality check here, so every assignment reaches the wrapper in
				// active mode.
				if (!_ActiveMode || KeyboardProWrapper.SetParam(SetParamCodesFlag.SP_Layout, value) != 0)
				{
					_Layout = value;
				}
				_FormLayout = value;
			}
		}

		/// ===============================================================================
		public string TapNotification
		{
			get
			{
				return _TapNotification;
			}
			set
			{
				if (value != _TapNotification)
				{
					if (!_ActiveMode || KeyboardProWrapper.SetParam(SetParamCodesFlag.SP_TapNotification, value) != 0)
					{	
						_TapNotification = value;
					}
				}
				_FormTapNotification = value;
			}
		}

		/// ===============================================================================
		public PreviewModeType PreviewMode
		{
			get
			{
				return _PreviewMode;
			}
			set
			{
				if (value != _PreviewMode)
				{
					// The enum is sent as its integer text, for example CenterPreview as "2";
					// GestureMode works the same way.
					if (!_ActiveMode || KeyboardProWrapper.SetParam(SetParamCodesFlag.SP_PreviewMode, ((int)value).ToString()) != 0)
					{
						_PreviewMode = value;
					}
				}
				_FormPreviewMode = value;
			}
		}

		/// ===============================================================================
		public GestureModeType GestureMode
		{
			get
			{
				return _GestureMode;
			}
			set
			{
				if (value != _GestureMode)
				{
					if (!_ActiveMode || KeyboardProWrapper.SetParam(SetParamCodesFlag.SP_GestureMode, ((int)value).ToString()) != 0)
					{
						_GestureMode = value;
					}
				}
				_FormGestureMode = value;			
			}
		}

		/// ===============================================================================
		public bool DisableFxEdit
		{
			get
			{
				return _DisableFxEdit;
			}
			set
			{
				if (value != _DisableFxEdit)
				{
					// The meaning is inverted: true sends "0" for the allow-edit code.
					if (!_ActiveMode || KeyboardProWrapper.SetParam(SetParamCodesFlag.SP_AllowFxEdit, value ? "0" : "1") != 0)
					{
						_DisableFxEdit = value;
					}
				}
				_FormDisableFxEdit = value;
			}
		}

		/// ===============================================================================
		int _SymbolSet = 0;
		/// ===============================================================================
		public int SymbolSet
		{
			get
			{
				if (_Panel != IntPtr.Zero)
				{
					_SymbolSet = KeyboardProWrapper.GetParam(GetParamCodesFlag.GP_SymbolSet, IntPtr.Zero, 0);
				}
                return _SymbolSet;
			}
			set
			{
				// The comparison uses the getter, which reads the panel when it is held. Without a
				// panel, only the cached value changes and nothing is sent.
				if (value != SymbolSet)
				{
					_SymbolSet = value;
					if (_Panel != IntPtr.Zero)
					{
						KeyboardProWrapper.SetParam(SetParamCodesFlag.SP_SymbolSet, _SymbolSet.ToString());
					}
				}
			}
		}

		/// ===============================================================================
		public Rectangle Bounds
		{
			get
			{
				if (_Panel != IntPtr.Zero)
				{
					RECT r = new RECT();
					KeyboardProWrapper.GetWindowRect(_Panel, ref r);
					// Converts edges to a size. For example, left 0, top 220, right 240, bottom
					// 320 gives Rectangle(0,220,240,100).
					return new Rectangle(r.left, r.top, (r.right - r.left), (r.bottom - r.top));
				}
				else
				{
					return Rectangle.Empty;
				}
			}
			set
			{
				// Resizes first, then moves to an explicit position.
				Resize(value.Size);
				Move(PanelPlacementType.Pos, value.Location);
			}
		}

		/// ===============================================================================
		public Size Size
		{
			get
			{
				return (_Panel != IntPtr.Zero) ? this.Bounds.Size : Size.Empty;
			}
			set
			{
				Resize(value);
			}
		}

		/// ===============================================================================
		public Point Location
		{
			get
			{
				return (_Panel != IntPtr.Zero) ? this.Bounds.Location : Point.Empty;
			}
			set
			{
                Move(PanelPlacementType.Pos, value);
			}
		}

		/// ===============================================================================
		public PanelPlacementType PanelPlacement
		{
			get
			{
				return _Placement;
			}
			set
			{
                /// do not set default values for PanelPlacement
                if (value != PanelPlacementType.Pos)
                {
                    Move(value, Point.Empty);
                }
			}
		}

		/// ===============================================================================
		public Int32 Top
		{
			get
			{
				return this.Bounds.Y;
			}
			set
			{
                Move(PanelPlacementType.Pos, new Point(this.Bounds.Left, value));
			}
		}

		/// ===============================================================================
		public Int32 Bottom
		{
			get
			{
				return this.Bounds.Bottom;
			}
			set
			{
                // The new top is the value minus the height. For example, bottom 320 with height
                // 100 moves the top to 220.
                Move(PanelPlacementType.Pos, new Point(this.Bounds.Left, value - this.Bounds.Height));
			}
		}

		/// ===============================================================================
		public Rectangle VisibleDesktop
		{
			get
			{
				// Gives the area above the panel. For example, a panel top of 220 gives
				// Rectangle(left,0,width,220). All values are zero without a panel.
				Rectangle r = this.Bounds;
				r.Height = r.Y;
				r.Y = 0;
				return r;
			}
		}

		/// ===============================================================================
		public Int32 VibrateLED
		{
			set
			{
				SetParam(SetParamCodesFlag.SP_VibrateLED, value.ToString());
			}
		}

        bool _AutoHideSipButton = true;

        /// ===============================================================================
        public bool AutoHideSipButton
        {
            get
            {
                return _AutoHideSipButton;
            }
            set
            {
                _AutoHideSipButton = value;
            }
        }

		KeyStateFlags _keyState = KeyStateFlags.None;
		/// ===============================================================================
		public KeyStateFlags KeyState
		{
			get
			{
				// Reads through the shared handle, so the value comes from the panel even when
				// this instance doesn't hold it.
				if (s_Panel != IntPtr.Zero)
				{
					_keyState = (KeyStateFlags)KeyboardProWrapper.GetParam(GetParamCodesFlag.GP_KeyState, IntPtr.Zero, 0);
				}
				return _keyState;
			}   
			set
			{
				if (value != _keyState)
				{
					if (!_ActiveMode)
					{
						_keyState = value;
					}
					else if (KeyboardProWrapper.SetParam(SetParamCodesFlag.SP_KeyState, ((int)value).ToString()) != 0)
					{
						_keyState = value;
					}
				}
				_FormKeyState = value;
			}
		}

		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
		}

		private System.ComponentModel.IContainer components;
		/// <summary>
		/// Evaluated once when the type initializes, and true only on the Windows CE platform.
		/// </summary>
		internal static bool _ActiveMode = (Environment.OSVersion.Platform == PlatformID.WinCE);
		public event EventHandler VisibilityChanged;
	}
}
