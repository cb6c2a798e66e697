// Stand-in for the Elegant.Ui library (not in the repository): themes. A theme here is a plain
// colour palette; the theme assemblies of the repository register what they hold when their theme loads.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	public enum EmbeddedTheme
	{
		Baby,
		LunaBlue,
		LunaGray,
		Classic,
		FluentBlue,
		Office2007Blue,
		Office2007Black,
		Office2007Silver,
		Office2010Blue,
		Office2010Silver,
		Office2010Black,
		Office2010TechnicalPreview,
		Office2010Tp = Office2010TechnicalPreview,
		Windows7,
		System,
		SystemTheme = System,
		Windows = System,
		Office2013AzureWhite,
		Office2013AzureLightGrey,
		Office2013AzureGrey,
		Office2013AzureDarkGrey,
		Office2013GreenWhite,
		Office2013GreenLightGrey,
		Office2013GreenGrey,
		Office2013GreenDarkGrey,
		Office2013OrangeWhite,
		Office2013OrangeLightGrey,
		Office2013OrangeGrey,
		Office2013OrangeDarkGrey,
		Office2013RedWhite,
		Office2013RedLightGrey,
		Office2013RedGrey,
		Office2013RedDarkGrey,
	}

	[Flags]
	public enum Product
	{
		Ribbon = 1,
		RibbonUI = Ribbon,
		Bars = 2,
		NavigationBar = 4,
		AllComponents = Ribbon | Bars | NavigationBar,
	}

	/// <summary>The colours that controls paint with under the current theme.</summary>
	public class ThemePalette
	{
		public ThemePalette(Color background, Color foreground, Color border, Color hover, Color pressed, Color caption)
		{
			Background = background;
			Foreground = foreground;
			Border = border;
			Hover = hover;
			Pressed = pressed;
			Caption = caption;
		}

		public Color Background { get; private set; }
		public Color Foreground { get; private set; }
		public Color Border { get; private set; }
		public Color Hover { get; private set; }
		public Color Pressed { get; private set; }
		/// <summary>The colour of the ribbon's tab strip and of group captions.</summary>
		public Color Caption { get; private set; }
	}

	public static partial class SkinManager
	{
		private static EmbeddedTheme _currentTheme = EmbeddedTheme.Office2007Blue;
		private static bool _themeLoaded;

		public static EmbeddedTheme DefaultTheme { get; set; } = EmbeddedTheme.Office2007Blue;

		/// <summary>The theme loaded last, or the default theme while none was loaded.</summary>
		public static EmbeddedTheme CurrentTheme
		{
			get { return _themeLoaded ? _currentTheme : DefaultTheme; }
		}

		public static ThemePalette Palette
		{
			get { return GetPalette(CurrentTheme); }
		}

		public static event ThemeChangedEventHandler ThemeChanged;
		public static event CollectionChangeEventHandler Changed;

		public static void LoadEmbeddedTheme(EmbeddedTheme theme, Product product)
		{
			LoadEmbeddedTheme(theme, product, true);
		}

		public static void LoadEmbeddedTheme(EmbeddedTheme theme, Product product, bool refresh)
		{
			_currentTheme = theme;
			_themeLoaded = true;
			OnThemeLoaded(theme, product);
			AddPaletteGlyphs();
			Changed?.Invoke(null, new CollectionChangeEventArgs(CollectionChangeAction.Refresh, null));
			ThemeChanged?.Invoke(null, new ThemeChangedEventArgs(theme));
			if (refresh)
			{
				foreach (Form form in Application.OpenForms)
					form.Refresh();
			}
		}

		static SkinManager()
		{
			AddPaletteGlyphs();
		}

		/// <summary>
		/// The glyphs and skins every theme has under their library names, painted here in the palette's
		/// colours: the popup menu's background (the background colour inside a border), and the small
		/// check box of checked list boxes (the "CheckBox.SmallImage" skin and a glyph per check state).
		/// </summary>
		private static void AddPaletteGlyphs()
		{
			Bitmap texture = new Bitmap(3, 3);
			using (Graphics g = Graphics.FromImage(texture))
				g.Clear(Palette.Border);
			texture.SetPixel(1, 1, Palette.Background);
			AddGlyph("PopupMenu.Normal.Background", new TextureGlyph(texture, new Padding(1)));
			AddSkin("CheckBox.SmallImage", new CheckBoxSkin());
			foreach (string state in new[] { "Normal", "Hovered", "Checked", "CheckedHovered", "Indeterminated", "IndeterminatedHovered" })
				AddGlyph("CheckBox.SmallImage." + state + ".Check", new TextureGlyph(SmallCheckBoxImage(state), Padding.Empty, DockStyle.Fill));
		}

		/// <summary>A small check box of the state: a check mark or a square in the text colour, on the hover colour when hovered.</summary>
		private static Bitmap SmallCheckBoxImage(string state)
		{
			Bitmap image = new Bitmap(13, 13);
			using (Graphics g = Graphics.FromImage(image))
			using (Pen border = new Pen(Palette.Border))
			using (Pen mark = new Pen(Palette.Foreground, 2))
			{
				g.Clear(state.EndsWith("Hovered") ? Palette.Hover : SystemColors.Window);
				g.DrawRectangle(border, 0, 0, 12, 12);
				if (state.StartsWith("Checked"))
					g.DrawLines(mark, new[] { new Point(2, 6), new Point(5, 9), new Point(10, 3) });
				else if (state.StartsWith("Indeterminated"))
				{
					using (Brush square = new SolidBrush(Palette.Foreground))
						g.FillRectangle(square, 3, 3, 7, 7);
				}
			}
			return image;
		}

		/// <summary>The theme assemblies of the repository, by the theme and product they belong to.</summary>
		private static readonly List<ThemeAssembly> _themeAssemblies = new List<ThemeAssembly>
		{
			new ThemeAssembly(EmbeddedTheme.System, Product.AllComponents, "Elegant.Ui.Common.Theme.System"),
			new ThemeAssembly(EmbeddedTheme.Office2013OrangeDarkGrey, Product.AllComponents, "Elegant.Ui.Common.Theme.Office2013OrangeDarkGrey"),
			new ThemeAssembly(EmbeddedTheme.Office2013OrangeDarkGrey, Product.NavigationBar, "Elegant.Ui.NavigationBar.Theme.Office2013OrangeDarkGrey"),
		};

		private static readonly Dictionary<Type, object> _paintManagerFactories = new Dictionary<Type, object>();
		private static readonly Dictionary<Type, object> _paintManagers = new Dictionary<Type, object>();
		private static readonly List<string> _themeGlyphNames = new List<string>();
		private static readonly List<string> _themeSkinNames = new List<string>();

		private class ThemeAssembly
		{
			public ThemeAssembly(EmbeddedTheme theme, Product product, string name)
			{
				Theme = theme;
				Product = product;
				Name = name;
			}

			public EmbeddedTheme Theme;
			public Product Product;
			public string Name;
		}

		/// <summary>
		/// Loads the theme assemblies that lie beside Elegant.Ui.dll for the theme (or takes them
		/// when the program has loaded them already) and registers
		/// what they hold: glyphs under their type names, skins under the control names they serve
		/// (SystemCheckBoxSkin serves "CheckBox"; every theme has a Label skin in its colours), and one instance of each paint manager and
		/// paint-manager factory under the interfaces it implements. What the theme assemblies of
		/// the theme before registered goes.
		/// </summary>
		private static void OnThemeLoaded(EmbeddedTheme theme, Product product)
		{
			_paintManagerFactories.Clear();
			_paintManagers.Clear();
			foreach (string name in _themeGlyphNames)
				_glyphs.Remove(name);
			foreach (string name in _themeSkinNames)
				_skins.Remove(name);
			_themeGlyphNames.Clear();
			_themeSkinNames.Clear();
			AddSkin("Label", new Skins.LabelSkin());
			string folder = System.IO.Path.GetDirectoryName(typeof(SkinManager).Assembly.Location);
			foreach (ThemeAssembly themeAssembly in _themeAssemblies)
			{
				string path = System.IO.Path.Combine(folder, themeAssembly.Name + ".dll");
				System.Reflection.Assembly assembly = Array.Find(AppDomain.CurrentDomain.GetAssemblies(), loaded => loaded.GetName().Name == themeAssembly.Name);
				if (themeAssembly.Theme != theme || (themeAssembly.Product & product) == 0 || assembly == null && !System.IO.File.Exists(path))
					continue;
				foreach (Type type in (assembly ?? System.Reflection.Assembly.LoadFrom(path)).GetTypes())
				{
					if (type.IsAbstract || type.IsGenericTypeDefinition || type.GetConstructor(Type.EmptyTypes) == null)
						continue;
					if (typeof(Glyph).IsAssignableFrom(type))
					{
						AddGlyph(type.Name, (Glyph)Activator.CreateInstance(type));
						_themeGlyphNames.Add(type.Name);
					}
					else if (typeof(Skin).IsAssignableFrom(type))
					{
						AddSkin(SkinName(type.Name, themeAssembly), (Skin)Activator.CreateInstance(type));
						_themeSkinNames.Add(SkinName(type.Name, themeAssembly));
					}
					else if (type.Name.EndsWith("PaintManagerFactory") || type.Name.EndsWith("PaintManager"))
					{
						Dictionary<Type, object> registry = type.Name.EndsWith("Factory") ? _paintManagerFactories : _paintManagers;
						object instance = Activator.CreateInstance(type);
						foreach (Type implemented in type.GetInterfaces())
							registry[implemented] = instance;
					}
				}
			}
		}

		private static readonly ICommonPaintManagerFactory _paletteCommonPaintManagerFactory = new PaletteCommonPaintManagerFactory();

		/// <summary>
		/// The paint-manager factory of the current theme for a product: for Bars the common one
		/// (a plain one with the palette's colours when the theme has none), for NavigationBar the
		/// navigation bar's, or null.
		/// </summary>
		public static object GetPaintManagerFactory(Product product)
		{
			if ((product & Product.NavigationBar) != 0)
				return GetPaintManagerFactory<INavigationBarPaintManagerFactory>();
			if ((product & Product.Bars) != 0)
				return GetPaintManagerFactory<ICommonPaintManagerFactory>() ?? _paletteCommonPaintManagerFactory;
			return null;
		}

		/// <summary>The skin type's name less the theme's name (the assembly's last part) and "Skin".</summary>
		private static string SkinName(string typeName, ThemeAssembly themeAssembly)
		{
			string theme = themeAssembly.Name.Substring(themeAssembly.Name.LastIndexOf('.') + 1);
			string name = typeName.StartsWith(theme) ? typeName.Substring(theme.Length) : typeName;
			return name.EndsWith("Skin") ? name.Substring(0, name.Length - 4) : name;
		}

		/// <summary>The paint-manager factory of the current theme that implements the interface, or null.</summary>
		public static T GetPaintManagerFactory<T>() where T : class
		{
			object factory;
			return _paintManagerFactories.TryGetValue(typeof(T), out factory) ? (T)factory : null;
		}

		/// <summary>The paint manager of the current theme that implements the interface, or null.</summary>
		public static T GetPaintManager<T>() where T : class
		{
			object paintManager;
			return _paintManagers.TryGetValue(typeof(T), out paintManager) ? (T)paintManager : null;
		}

		private static readonly List<string> _products = new List<string>();
		private static readonly Dictionary<string, Glyph> _glyphs = new Dictionary<string, Glyph>();
		private static readonly Dictionary<string, Skin> _skins = new Dictionary<string, Skin>();

		public static void AddProduct(string name)
		{
			if (!_products.Contains(name))
				_products.Add(name);
		}

		public static bool ContainsProduct(string name)
		{
			return _products.Contains(name);
		}

		/// <summary>Creates a glyph of the given type, registers it under the name and returns it.</summary>
		public static Glyph AddNewGlyph(string product, Type glyphType, string name)
		{
			Glyph glyph = (Glyph)Activator.CreateInstance(glyphType, true);
			glyph.Name = name;
			_glyphs[name] = glyph;
			return glyph;
		}

		public static void AddGlyph(string name, Glyph glyph)
		{
			glyph.Name = name;
			_glyphs[name] = glyph;
		}

		public static bool TryGetGlyph(string name, out Glyph glyph)
		{
			return _glyphs.TryGetValue(name ?? "", out glyph);
		}

		/// <summary>The glyph registered under the name, or null.</summary>
		public static Glyph GetGlyph(string name)
		{
			Glyph glyph;
			return TryGetGlyph(name, out glyph) ? glyph : null;
		}

		/// <summary>Creates a skin of the given type, registers it under the name and returns it.</summary>
		public static Skin AddNewSkin(string product, Type skinType, string name)
		{
			Skin skin = (Skin)Activator.CreateInstance(skinType, true);
			skin.Name = name;
			_skins[name] = skin;
			return skin;
		}

		public static void AddSkin(string name, Skin skin)
		{
			skin.Name = name;
			_skins[name] = skin;
		}

		/// <summary>The skin registered under the name, or null.</summary>
		public static Skin GetSkin(string name)
		{
			Skin skin;
			return _skins.TryGetValue(name ?? "", out skin) ? skin : null;
		}

		/// <summary>The skin registered under the name, or a new skin of the type when there is none.</summary>
		public static Skin GetSkin(string name, Type skinType)
		{
			Skin skin = GetSkin(name);
			if (skin == null || !skinType.IsInstanceOfType(skin))
				skin = AddNewSkin(null, skinType, name);
			return skin;
		}

		public static ThemePalette GetPalette(EmbeddedTheme theme)
		{
			string name = theme.ToString();
			if (theme == EmbeddedTheme.Baby)
				return new ThemePalette(Color.FromArgb(255, 240, 245), Color.FromArgb(90, 40, 70), Color.FromArgb(230, 160, 190), Color.FromArgb(255, 220, 235), Color.FromArgb(245, 185, 210), Color.FromArgb(250, 215, 230));
			if (theme == EmbeddedTheme.LunaGray || theme == EmbeddedTheme.Office2007Black || theme == EmbeddedTheme.Office2010Black)
				return new ThemePalette(Color.FromArgb(83, 83, 83), Color.White, Color.FromArgb(40, 40, 40), Color.FromArgb(255, 230, 160), Color.FromArgb(250, 190, 100), Color.FromArgb(55, 55, 55));
			if (theme == EmbeddedTheme.Office2007Silver || theme == EmbeddedTheme.Office2010Silver)
				return new ThemePalette(Color.FromArgb(232, 235, 240), Color.FromArgb(40, 40, 60), Color.FromArgb(170, 175, 185), Color.FromArgb(255, 230, 160), Color.FromArgb(250, 190, 100), Color.FromArgb(210, 215, 222));
			if (theme == EmbeddedTheme.System || theme == EmbeddedTheme.Classic)
				return new ThemePalette(SystemColors.Control, SystemColors.ControlText, SystemColors.ControlDark, SystemColors.ControlLight, SystemColors.ControlDarkDark, SystemColors.ControlLight);
			if (name.StartsWith("Office2013"))
			{
				Color accent = name.Contains("Azure") ? Color.FromArgb(43, 87, 154) : name.Contains("Green") ? Color.FromArgb(33, 115, 70) : name.Contains("Orange") ? Color.FromArgb(210, 71, 38) : Color.FromArgb(164, 55, 58);
				Color background = name.EndsWith("DarkGrey") ? Color.FromArgb(198, 198, 198) : name.EndsWith("LightGrey") ? Color.FromArgb(243, 243, 243) : name.EndsWith("Grey") ? Color.FromArgb(225, 225, 225) : Color.White;
				return new ThemePalette(background, Color.FromArgb(68, 68, 68), Color.FromArgb(171, 171, 171), Color.FromArgb(213, 225, 242), Color.FromArgb(163, 189, 227), accent);
			}
			return new ThemePalette(Color.FromArgb(191, 219, 255), Color.FromArgb(21, 66, 139), Color.FromArgb(141, 178, 227), Color.FromArgb(255, 231, 162), Color.FromArgb(251, 182, 96), Color.FromArgb(173, 209, 255));
		}
	}

	public delegate void ThemeChangedEventHandler(object sender, ThemeChangedEventArgs e);

	public class ThemeChangedEventArgs : EventArgs
	{
		public ThemeChangedEventArgs(EmbeddedTheme theme)
		{
			Theme = theme;
		}

		public EmbeddedTheme Theme { get; private set; }
	}

	/// <summary>The colours that the bars of a theme share.</summary>
	public interface ICommonPaintManager
	{
		Color BackgroundColor { get; }
		Color ForegroundColor { get; }
	}

	public interface ICommonPaintManagerFactory : IDisposable
	{
		ICommonPaintManager CommonPaintManager { get; }
	}

	/// <summary>The common colours of a theme that has no factory of its own: its palette's.</summary>
	internal class PaletteCommonPaintManagerFactory : ICommonPaintManagerFactory, ICommonPaintManager
	{
		public ICommonPaintManager CommonPaintManager
		{
			get { return this; }
		}

		public Color BackgroundColor
		{
			get { return SkinManager.Palette.Background; }
		}

		public Color ForegroundColor
		{
			get { return SkinManager.Palette.Foreground; }
		}

		public void Dispose()
		{
		}
	}

	public static class ProcessDpiAwareSettings
	{
		public static bool IsProcessDpiAware { get; set; }
	}

	/// <summary>Plain stand-in: the library's saved control states; nothing is kept here.</summary>
	public static class PersistentStateManager
	{
		public static void SaveToIsolatedStorageForDomain()
		{
		}
	}

	/// <summary>
	/// Plain stand-in: skins the frame of a form. The window keeps its own frame here.
	/// </summary>
	public partial class FormFrameSkinner : Component
	{
		public FormFrameSkinner()
		{
		}

		public FormFrameSkinner(Form form)
		{
			Form = form;
		}

		public Form Form { get; set; }

		public bool AllowGlass { get; set; } = true;

		/// <summary>How far the glass frame reaches into the form; kept, as there is no glass here.</summary>
		public Padding GlassMargins { get; set; }

		/// <summary>Glass needs the Windows desktop compositor, which is not here, so it is never on.</summary>
		public bool GlassEnabled
		{
			get { return false; }
		}

		public event EventHandler GlassEnabledChanged;
	}

	/// <summary>Plain stand-in: a component that lets the user pick a theme at design time.</summary>
	public partial class ThemeSelector : Component
	{
		public ThemeSelector()
		{
		}

		public ThemeSelector(IContainer container)
		{
			container.Add(this);
		}
	}

	/// <summary>Plain stand-in: the shadow around a skinned form's frame. The window system draws its own here.</summary>
	public partial class FormFrameShadow
	{
		public FormFrameShadow(FormFrameSkinner skinner)
		{
			Skinner = skinner;
		}

		public FormFrameSkinner Skinner { get; private set; }

		public void ShowShadow()
		{
		}
	}
}
