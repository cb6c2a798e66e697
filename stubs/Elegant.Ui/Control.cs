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

	public class ScreenTip
	{
		public string Caption { get; set; }
		public string Text { get; set; }
		public Image Image { get; set; }
		public string FooterText { get; set; }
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
	[ToolboxItem(true)]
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

		protected override void OnPaint(PaintEventArgs e)
		{
			base.OnPaint(e);
			OnPaintForeground(e);
		}

		protected virtual void OnPaintForeground(PaintEventArgs e)
		{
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
