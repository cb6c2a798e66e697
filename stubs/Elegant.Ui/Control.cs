// Stand-in for the Elegant.Ui library (not in the repository): the base of the Elegant controls.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	/// <summary>What every Elegant control offers, also to lists that hold several kinds.</summary>
	public interface IControl
	{
		string Id { get; set; }
		string CommandName { get; set; }
		Command Command { get; set; }
		string Text { get; set; }
	}

	/// <summary>An input event that the control's ancestors see before the control itself.</summary>
	public class PreviewEventArgs : EventArgs
	{
		public PreviewEventArgs(System.Windows.Forms.Control target)
		{
			Target = target;
		}

		/// <summary>The control the event is meant for.</summary>
		public System.Windows.Forms.Control Target { get; private set; }

		/// <summary>Set to keep the event from the controls after this one and from the target.</summary>
		public bool Handled { get; set; }
	}

	/// <summary>A mouse event seen beforehand; X and Y are relative to the control whose handler runs.</summary>
	public class PreviewMouseEventArgs : PreviewEventArgs
	{
		public PreviewMouseEventArgs(System.Windows.Forms.Control target, MouseButtons button, int clicks, int x, int y)
			: base(target)
		{
			Button = button;
			Clicks = clicks;
			X = x;
			Y = y;
		}

		public MouseButtons Button { get; private set; }
		public int Clicks { get; private set; }
		public int X { get; internal set; }
		public int Y { get; internal set; }

		public Point Location
		{
			get { return new Point(X, Y); }
		}
	}

	public class ScreenTip
	{
		public string Caption { get; set; }
		public string Text { get; set; }
		public Image Image { get; set; }
	}

	/// <summary>
	/// An informativeness level, named "Type:Value" (such as
	/// "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText") as the designer code
	/// writes it, or given as a level enum value.
	/// </summary>
	public sealed class InformativenessLevelName
	{
		private readonly string _name;

		private InformativenessLevelName(string name)
		{
			_name = name;
		}

		/// <summary>The value part of the name, such as "LargeImageWithText".</summary>
		public string Value
		{
			get { return _name.Substring(_name.LastIndexOf(':') + 1); }
		}

		public static implicit operator InformativenessLevelName(string name)
		{
			return name == null ? null : new InformativenessLevelName(name);
		}

		public static implicit operator InformativenessLevelName(Enum level)
		{
			return level == null ? null : new InformativenessLevelName(level.GetType().FullName + ":" + level);
		}

		public static implicit operator string(InformativenessLevelName level)
		{
			return level == null ? null : level._name;
		}

		public override string ToString()
		{
			return _name;
		}
	}

	/// <summary>The informativeness level a layout gave a control, between its minimum and maximum.</summary>
	public class ControlInformativeness
	{
		public ControlInformativeness(string level, int levelWeight, string minimumLevel, string maximumLevel)
		{
			Level = level;
			LevelWeight = levelWeight;
			MinimumLevel = minimumLevel;
			MaximumLevel = maximumLevel;
		}

		public string Level { get; private set; }

		/// <summary>How much the level shows, in percent of the most informative level.</summary>
		public int LevelWeight { get; private set; }
		public string MinimumLevel { get; private set; }
		public string MaximumLevel { get; private set; }
	}

	/// <summary>
	/// Base of the Elegant controls: a WinForms control with an Id, a bound command, key tip,
	/// screen tip, small and large images, informativeness settings, and theme-coloured painting.
	/// </summary>
	[ToolboxItem(true), ToolboxBitmap(typeof(Control))]
	public partial class Control : System.Windows.Forms.Control, IControl
	{
		private string _commandName;
		private Command _command;
		private readonly ControlImageCollection _smallImages = new ControlImageCollection();
		private readonly ControlImageCollection _largeImages = new ControlImageCollection();
		private readonly ScreenTip _screenTip = new ScreenTip();
		private readonly List<string> _informativenessExcludedLevels = new List<string>();

		public Control()
		{
			SetStyle(ControlStyles.OptimizedDoubleBuffer | ControlStyles.AllPaintingInWmPaint | ControlStyles.UserPaint | ControlStyles.ResizeRedraw | ControlStyles.SupportsTransparentBackColor, true);
			_smallImages.Changed += Images_Changed;
			_largeImages.Changed += Images_Changed;
			SkinManager.ThemeChanged += SkinManager_ThemeChanged;
			UseVisualThemeForBackground = true;
		}

		/// <summary>Whether the control was hidden itself, not only because a parent is hidden.</summary>
		protected internal static bool IsHidden(System.Windows.Forms.Control control)
		{
			return !control.Visible && (control.Parent == null || control.Parent.Visible);
		}

		/// <summary>The horizontal shift glyphs add on a right-to-left control; no window is mirrored here.</summary>
		public const int RtlCorrectionOffset = 0;

		private static System.Windows.Forms.Control _invisibleDummyWindow;

		/// <summary>A hidden window to measure and query themes with when no control is at hand.</summary>
		public static System.Windows.Forms.Control InvisibleDummyWindow
		{
			get
			{
				if (_invisibleDummyWindow == null)
				{
					_invisibleDummyWindow = new System.Windows.Forms.Control();
					_invisibleDummyWindow.CreateControl();
				}
				return _invisibleDummyWindow;
			}
		}

		/// <summary>The screen's scale against 96 dpi.</summary>
		public static SizeF ScaleFactor
		{
			get
			{
				using (Graphics g = InvisibleDummyWindow.CreateGraphics())
					return new SizeF(g.DpiX / 96f, g.DpiY / 96f);
			}
		}

		/// <summary>
		/// The bounds in the coordinates of the nearest parent that has a window; every control
		/// has its own window here, so they stay as they are.
		/// </summary>
		public static Rectangle RectangleToWindowfulParent(System.Windows.Forms.Control control, Rectangle bounds)
		{
			return bounds;
		}

		/// <summary>The control's state for its skin, such as ButtonState.Hovered; null where it has none.</summary>
		[Browsable(false)]
		public virtual Enum State
		{
			get { return null; }
		}

		/// <summary>Whether the mouse is over the control.</summary>
		[Browsable(false)]
		public bool Hovered
		{
			get { return IsHandleCreated && ClientRectangle.Contains(PointToClient(MousePosition)); }
		}

		/// <summary>Whether the code runs inside a designer.</summary>
		public static bool IsInDesignMode
		{
			get { return LicenseManager.UsageMode == LicenseUsageMode.Designtime; }
		}

		/// <summary>Whether <paramref name="child"/> lies inside <paramref name="parent"/>, at any depth.</summary>
		protected static bool IsChild(System.Windows.Forms.Control parent, System.Windows.Forms.Control child)
		{
			for (System.Windows.Forms.Control c = child == null ? null : child.Parent; c != null; c = c.Parent)
			{
				if (c == parent)
					return true;
			}
			return false;
		}

		public string Id { get; set; }

		private static SizeF _dpi;

		/// <summary>The resolution of the screen.</summary>
		public static SizeF Dpi
		{
			get
			{
				if (_dpi.IsEmpty)
				{
					using (Graphics g = Graphics.FromHwnd(IntPtr.Zero))
						_dpi = new SizeF(g.DpiX, g.DpiY);
				}
				return _dpi;
			}
		}

		/// <summary>Whether the control's content is mirrored when it is right-to-left.</summary>
		protected virtual bool FlipContentInRtlMode
		{
			get { return false; }
		}
		public string KeyTip { get; set; }
		public string DescriptionText { get; set; }
		public InformativenessLevelName InformativenessMinimumLevel { get; set; }
		public InformativenessLevelName InformativenessMaximumLevel { get; set; }
		public InformativenessLevelName InformativenessFixedLevel { get; set; }

		/// <summary>The levels the layout must not give the control, as "Type:Value" names.</summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public List<string> InformativenessExcludedLevels
		{
			get { return _informativenessExcludedLevels; }
		}

		/// <summary>The level the layout gave the control; null while it was not laid out by one.</summary>
		[Browsable(false)]
		public ControlInformativeness Informativeness { get; internal set; }
		public bool UseVisualThemeForBackground { get; set; }

		/// <summary>Whether the text takes the theme's colour rather than ForeColor.</summary>
		public bool UseVisualThemeForForeground { get; set; } = true;

		/// <summary>The colour the control's text paints with.</summary>
		protected Color TextColor
		{
			get { return UseVisualThemeForForeground ? Palette.Foreground : ForeColor; }
		}

		/// <summary>The large image of the normal state.</summary>
		[Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public Image DefaultLargeImage
		{
			get { return _largeImages.GetImage("Normal"); }
			set { _largeImages.SetImage("Normal", value); }
		}

		/// <summary>The small image of the normal state.</summary>
		[Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public Image DefaultSmallImage
		{
			get { return _smallImages.GetImage("Normal"); }
			set { _smallImages.SetImage("Normal", value); }
		}

		/// <summary>The menu that a right click on the control opens.</summary>
		public ContextMenu ContextPopupMenu { get; set; }

		public new void SetStyle(ControlStyles flag, bool value)
		{
			base.SetStyle(flag, value);
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public ScreenTip ScreenTip
		{
			get { return _screenTip; }
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public ControlImageCollection SmallImages
		{
			get { return _smallImages; }
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public ControlImageCollection LargeImages
		{
			get { return _largeImages; }
		}

		/// <summary>The name of the registered command this control is bound to.</summary>
		public string CommandName
		{
			get { return _commandName; }
			set
			{
				_commandName = value;
				CommandManager.CommandsChanged -= CommandManager_CommandsChanged;
				if (string.IsNullOrEmpty(value))
				{
					Command = null;
					return;
				}
				Command command = CommandManager.FindCommandByName(value);
				if (command == null)
					CommandManager.CommandsChanged += CommandManager_CommandsChanged;
				SetCommand(command);
			}
		}

		[Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public Command Command
		{
			get { return _command; }
			set
			{
				_commandName = value == null ? null : value.Name;
				SetCommand(value);
			}
		}

		private void CommandManager_CommandsChanged(object sender, EventArgs e)
		{
			Command command = CommandManager.FindCommandByName(_commandName);
			if (command != null)
			{
				CommandManager.CommandsChanged -= CommandManager_CommandsChanged;
				SetCommand(command);
			}
		}

		private void SetCommand(Command command)
		{
			if (_command == command)
				return;
			if (_command != null)
			{
				_command.DataChanged -= Command_DataChanged;
				_command.EnabledChanged -= Command_EnabledChanged;
			}
			_command = command;
			if (_command != null)
			{
				_command.DataChanged += Command_DataChanged;
				_command.EnabledChanged += Command_EnabledChanged;
				Enabled = _command.Enabled;
				if (_command.Data != null)
					OnCommandDataChanged(_command.Data);
			}
		}

		private void Command_EnabledChanged(object sender, EventArgs e)
		{
			Enabled = _command.Enabled;
		}

		private void Command_DataChanged(object sender, CommandDataEventArgs e)
		{
			if (e.Invoker != this)
				OnCommandDataChanged(_command.Data);
		}

		/// <summary>Shows the bound command's new data in the control.</summary>
		protected virtual void OnCommandDataChanged(object data)
		{
		}

		/// <summary>Executes the bound command on behalf of this control.</summary>
		protected void ExecuteCommand()
		{
			if (_command != null)
				_command.Execute(this);
		}

		/// <summary>Writes a value into the bound command's data on behalf of this control.</summary>
		protected void SetCommandData(object value)
		{
			if (_command != null)
				_command.SetData(value, this);
		}

		private void Images_Changed(object sender, EventArgs e)
		{
			OnImagesChanged();
		}

		protected virtual void OnImagesChanged()
		{
			Invalidate();
		}

		private void SkinManager_ThemeChanged(object sender, EventArgs e)
		{
			OnThemeChanged();
		}

		/// <summary>Called when a theme loads; takes the skin anew and repaints with the theme's colours.</summary>
		protected virtual void OnThemeChanged()
		{
			_skin = null;
			Invalidate();
		}

		private Skin _skin;

		/// <summary>The name under which the control's skin is registered.</summary>
		public virtual string ContextId
		{
			get { return GetType().Name; }
		}

		/// <summary>The control's skin: the one registered under its ContextId, taken when first needed.</summary>
		[Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public Skin Skin
		{
			get
			{
				if (_skin == null)
					OnSkinChanged(EventArgs.Empty);
				return _skin;
			}
			protected set { _skin = value; }
		}

		public event EventHandler SkinChanged;

		/// <summary>Takes the skin registered under ContextId; subclasses adjust it after this.</summary>
		protected virtual void OnSkinChanged(EventArgs e)
		{
			_skin = SkinManager.GetSkin(ContextId) ?? CreateDefaultSkin();
			SkinChanged?.Invoke(this, e);
		}

		protected virtual Skin CreateDefaultSkin()
		{
			return new Skin();
		}

		/// <summary>Paints the background glyph that the skin names for the state; false when there is none.</summary>
		protected bool PaintSkinGlyph(Graphics g, Enum state)
		{
			Skin skin = Skin;
			Glyph glyph;
			if (skin == null || !skin.HasPaintInformation(state.ToString()) || !SkinManager.TryGetGlyph(skin.GetPaintInformation(state).BackgroundGlyphName, out glyph) || glyph == null)
				return false;
			glyph.Render(this, g, ClientRectangle, false);
			return true;
		}

		private static float _dpiScale;

		/// <summary>Scales a size made for 96 dpi to the screen's dpi.</summary>
		protected static Size ScaleSize(Size size)
		{
			if (_dpiScale == 0)
			{
				using (Graphics g = Graphics.FromHwnd(IntPtr.Zero))
					_dpiScale = g.DpiY / 96f;
			}
			return new Size((int)Math.Round(size.Width * _dpiScale), (int)Math.Round(size.Height * _dpiScale));
		}

		/// <summary>Paints the glyph the current theme registered under the name; false when it has none.</summary>
		protected bool PaintThemeGlyph(Graphics g, string glyphName, Rectangle bounds)
		{
			Glyph glyph = SkinManager.GetGlyph(glyphName);
			if (glyph == null)
				return false;
			if (bounds.Width > 0 && bounds.Height > 0)
				glyph.Render(this, g, bounds, false);
			return true;
		}

		/// <summary>The theme colours controls paint with.</summary>
		protected static ThemePalette Palette
		{
			get { return SkinManager.Palette; }
		}

		protected override void OnPaintBackground(PaintEventArgs e)
		{
			// A see-through control first shows what its parent paints behind it.
			if (BackColor.A < 255 && Parent != null)
				base.OnPaintBackground(e);
			PaintBackground(e);
		}

		protected virtual void PaintBackground(PaintEventArgs e)
		{
			if (UseVisualThemeForBackground)
			{
				using (Brush brush = new SolidBrush(Palette.Background))
					e.Graphics.FillRectangle(brush, ClientRectangle);
			}
			else
			{
				base.OnPaintBackground(e);
			}
		}

		private static ToolTip _screenTipWindow;

		/// <summary>Shows the screen tip (caption, then text) below the control while the mouse rests on it.</summary>
		protected override void OnMouseHover(EventArgs e)
		{
			base.OnMouseHover(e);
			string tip = string.IsNullOrEmpty(_screenTip.Text) ? _screenTip.Caption : _screenTip.Caption + "\n" + _screenTip.Text;
			if (string.IsNullOrEmpty(tip))
				return;
			if (_screenTipWindow == null)
				_screenTipWindow = new ToolTip();
			_screenTipWindow.Show(tip, this, 0, Height + 2, 5000);
		}

		protected override void OnMouseLeave(EventArgs e)
		{
			if (_screenTipWindow != null)
				_screenTipWindow.Hide(this);
			base.OnMouseLeave(e);
		}

		protected override void OnPaint(PaintEventArgs e)
		{
			base.OnPaint(e);
			OnPaintForeground(e);
		}

		protected virtual void OnPaintForeground(PaintEventArgs e)
		{
		}

		public event EventHandler<PreviewMouseEventArgs> PreviewMouseDown;
		public event EventHandler<PreviewMouseEventArgs> PreviewMouseUp;
		public event EventHandler<PreviewMouseEventArgs> PreviewMouseMove;
		public event EventHandler<PreviewMouseEventArgs> PreviewMouseClick;
		public event EventHandler<PreviewMouseEventArgs> PreviewMouseDoubleClick;
		public event EventHandler<PreviewEventArgs> PreviewMouseEnter;
		public event EventHandler<PreviewEventArgs> PreviewMouseLeave;

		protected virtual void OnPreviewMouseDown(PreviewMouseEventArgs e)
		{
			PreviewMouseDown?.Invoke(this, e);
		}

		protected virtual void OnPreviewMouseUp(PreviewMouseEventArgs e)
		{
			PreviewMouseUp?.Invoke(this, e);
		}

		protected virtual void OnPreviewMouseMove(PreviewMouseEventArgs e)
		{
			PreviewMouseMove?.Invoke(this, e);
		}

		protected virtual void OnPreviewMouseClick(PreviewMouseEventArgs e)
		{
			PreviewMouseClick?.Invoke(this, e);
		}

		protected virtual void OnPreviewMouseDoubleClick(PreviewMouseEventArgs e)
		{
			PreviewMouseDoubleClick?.Invoke(this, e);
		}

		protected virtual void OnPreviewMouseEnter(PreviewEventArgs e)
		{
			PreviewMouseEnter?.Invoke(this, e);
		}

		protected virtual void OnPreviewMouseLeave(PreviewEventArgs e)
		{
			PreviewMouseLeave?.Invoke(this, e);
		}

		private static readonly bool _isMono = Type.GetType("Mono.Runtime") != null;
		private static Control _pressTarget;
		private bool _mouseInside;

		/// <summary>
		/// Mouse messages go first, as preview events, to the Elegant controls from the outermost
		/// ancestor down to this control; a handled one does not reach the control itself.
		/// </summary>
		protected override void WndProc(ref Message m)
		{
			if (!PreviewMouseMessage(m))
				base.WndProc(ref m);
			// The right button's menu opens once the press has let go of the mouse, which the
			// base handler does unless a preview kept the message from it.
			if (m.Msg == 0x205)
			{
				Capture = false;
				ShowContextPopupMenu((int)(long)m.LParam);
			}
		}

		private bool PreviewMouseMessage(Message m)
		{
			if (m.Msg == 0x2A3)
			{
				_mouseInside = false;
				return Preview(new PreviewEventArgs(this), (c, e) => c.OnPreviewMouseLeave(e));
			}
			// Mono tells of the mouse coming in with a message of its own (0x401); Windows with the first move.
			if (m.Msg == 0x401 && _isMono)
			{
				_mouseInside = true;
				return Preview(new PreviewEventArgs(this), (c, e) => c.OnPreviewMouseEnter(e));
			}
			if (m.Msg < 0x200 || m.Msg > 0x209)
				return false;
			int kind = m.Msg == 0x200 ? 0 : (m.Msg - 0x201) % 3;
			int keys = (int)(long)m.WParam;
			MouseButtons button = m.Msg == 0x200 ? ((keys & 1) != 0 ? MouseButtons.Left : (keys & 2) != 0 ? MouseButtons.Right : (keys & 0x10) != 0 ? MouseButtons.Middle : MouseButtons.None)
				: m.Msg <= 0x203 ? MouseButtons.Left : m.Msg <= 0x206 ? MouseButtons.Right : MouseButtons.Middle;
			int lParam = (int)(long)m.LParam;
			PreviewMouseEventArgs args = new PreviewMouseEventArgs(this, button, kind == 2 ? 2 : 1, (short)(lParam & 0xFFFF), (short)(lParam >> 16));
			if (m.Msg == 0x200)
			{
				if (!_mouseInside)
				{
					_mouseInside = true;
					Preview(new PreviewEventArgs(this), (c, e) => c.OnPreviewMouseEnter(e));
				}
				return Preview(args, (c, e) => c.OnPreviewMouseMove((PreviewMouseEventArgs)e));
			}
			if (kind == 0)
			{
				_pressTarget = this;
				return Preview(args, (c, e) => c.OnPreviewMouseDown((PreviewMouseEventArgs)e));
			}
			if (kind == 2)
				return Preview(args, (c, e) => c.OnPreviewMouseDoubleClick((PreviewMouseEventArgs)e));
			bool handled = Preview(args, (c, e) => c.OnPreviewMouseUp((PreviewMouseEventArgs)e));
			if (_pressTarget == this && ClientRectangle.Contains((short)(lParam & 0xFFFF), (short)(lParam >> 16)))
			{
				args = new PreviewMouseEventArgs(this, button, 1, (short)(lParam & 0xFFFF), (short)(lParam >> 16));
				handled |= Preview(args, (c, e) => c.OnPreviewMouseClick((PreviewMouseEventArgs)e));
			}
			_pressTarget = null;
			return handled;
		}

		/// <summary>Opens the context menu of this control or of its nearest ancestor that has one.</summary>
		private void ShowContextPopupMenu(int lParam)
		{
			Point location = new Point((short)(lParam & 0xFFFF), (short)(lParam >> 16));
			for (System.Windows.Forms.Control c = this; c != null; c = c.Parent)
			{
				Control owner = c as Control;
				if (owner != null && owner.ContextPopupMenu != null)
				{
					owner.ContextPopupMenu.Show(owner, PointToScreen(location));
					return;
				}
			}
		}

		/// <summary>Paints what the parent shows behind this control, for controls that let it show through.</summary>
		protected void PaintParentBackground(PaintEventArgs e)
		{
			if (Parent == null)
				return;
			System.Drawing.Drawing2D.GraphicsState state = e.Graphics.Save();
			e.Graphics.TranslateTransform(-Left, -Top);
			PaintEventArgs parentArgs = new PaintEventArgs(e.Graphics, new Rectangle(Location, Size));
			InvokePaintBackground(Parent, parentArgs);
			InvokePaint(Parent, parentArgs);
			e.Graphics.Restore(state);
		}

		/// <summary>Raises a preview on the Elegant ancestors and then this control, each with its own coordinates.</summary>
		private bool Preview(PreviewEventArgs e, Action<Control, PreviewEventArgs> raise)
		{
			List<Control> chain = new List<Control>();
			List<Point> offsets = new List<Point>();
			Point offset = Point.Empty;
			for (System.Windows.Forms.Control c = this; c != null && !(c is Form); c = c.Parent)
			{
				if (c is Control)
				{
					chain.Insert(0, (Control)c);
					offsets.Insert(0, offset);
				}
				offset.Offset(c.Left, c.Top);
			}
			PreviewMouseEventArgs mouse = e as PreviewMouseEventArgs;
			Point location = mouse == null ? Point.Empty : mouse.Location;
			for (int i = 0; i < chain.Count && !e.Handled; i++)
			{
				if (mouse != null)
				{
					mouse.X = location.X + offsets[i].X;
					mouse.Y = location.Y + offsets[i].Y;
				}
				raise(chain[i], e);
			}
			return e.Handled;
		}

		protected override void Dispose(bool disposing)
		{
			if (disposing)
			{
				SkinManager.ThemeChanged -= SkinManager_ThemeChanged;
				CommandManager.CommandsChanged -= CommandManager_CommandsChanged;
				SetCommand(null);
			}
			base.Dispose(disposing);
		}
	}
}
