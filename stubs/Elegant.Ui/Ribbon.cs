// Stand-in for the Elegant.Ui library (not in the repository): the ribbon, its tab pages and groups.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	public enum RibbonGroupButtonInformativenessLevel
	{
		Normal,
		SmallImage,
		SmallImageWithText,
		LargeImageWithText,
	}

	public enum RibbonContextualTabGroupColor
	{
		Green,
		Orange,
		FromColor,
	}

	public enum RibbonApplicationButtonStyle
	{
		Office2007,
		Office2010,
		Default,
		Azure,
		Brown,
		Cyan,
		DarkBlue,
		Green,
		Olive,
		Orange,
		Purple,
		Rose,
		Rust,
		Violet,
	}

	public enum RibbonGroupGalleryInformativenessLevel
	{
		DropDownSmallImageWithText,
		DropDownLargeImageWithText,
		Expanded,
	}

	/// <summary>The contextual tab groups of a ribbon.</summary>
	public class RibbonContextualTabGroupCollection : ListWithEvents<RibbonContextualTabGroup>
	{
		private readonly Ribbon _owner;

		internal RibbonContextualTabGroupCollection(Ribbon owner)
		{
			_owner = owner;
		}

		public void SuspendLayout()
		{
			_owner.SuspendLayout();
		}

		public void ResumeLayout(bool performLayout)
		{
			_owner.ResumeLayout(performLayout);
		}
	}

	public enum QuickAccessToolbarPlacementMode
	{
		Above,
		AboveRibbon,
		BelowRibbon,
	}

	public class RibbonTabPageCollection : ListWithEvents<RibbonTabPage>
	{
		private readonly Ribbon _owner;
		private readonly RibbonContextualTabGroup _group;

		internal RibbonTabPageCollection(Ribbon owner)
		{
			_owner = owner;
		}

		internal RibbonTabPageCollection(RibbonContextualTabGroup group)
		{
			_group = group;
		}

		protected override void InsertItem(int index, RibbonTabPage item)
		{
			base.InsertItem(index, item);
			item.ContextualTabGroup = _group;
			Ribbon owner = _owner ?? _group.Ribbon;
			if (owner != null)
				owner.OnTabPageAdded(item);
		}

		protected override void RemoveItem(int index)
		{
			RibbonTabPage page = this[index];
			base.RemoveItem(index);
			Ribbon owner = _owner ?? _group.Ribbon;
			if (owner != null)
				owner.OnTabPageRemoved(page);
		}
	}

	public class QuickAccessToolbarControlCollection : ListWithEvents<IControl>
	{
		private readonly Ribbon _owner;

		internal QuickAccessToolbarControlCollection(Ribbon owner)
		{
			_owner = owner;
		}

		protected override void InsertItem(int index, IControl item)
		{
			base.InsertItem(index, item);
			if (_owner != null)
				_owner.OnQuickAccessToolbarChanged();
		}

		protected override void RemoveItem(int index)
		{
			base.RemoveItem(index);
			if (_owner != null)
				_owner.OnQuickAccessToolbarChanged();
		}
	}

	/// <summary>
	/// The ribbon: an application button that opens the application menu, a quick access toolbar,
	/// tab headers and the current tab page with its groups.
	/// </summary>
	public partial class Ribbon : Control, ISupportInitialize
	{
		private const int ToolbarHeight = 24;
		private const int HeaderHeight = 24;
		private const int ApplicationButtonWidth = 54;
		private readonly RibbonTabPageCollection _tabPages;
		private readonly QuickAccessToolbarControlCollection _quickAccessToolbarControls;
		private readonly FlowLayoutPanel _quickAccessToolbar = new FlowLayoutPanel();
		private readonly ControlImageCollection _applicationButtonImages = new ControlImageCollection();
		private RibbonTabPage _currentTabPage;
		private readonly RibbonContextualTabGroupCollection _contextualTabGroups;
		private readonly QuickAccessToolbarControlCollection _frequentlyAddedToQuickAccessToolbarControls;
		private readonly ControlImageCollection _helpButtonImages = new ControlImageCollection();
		private readonly ScreenTip _applicationButtonScreenTipData = new ScreenTip();
		private readonly Dictionary<Gallery, GalleryItemHeightMeasurementMode> _galleryItemHeightMeasurementModes = new Dictionary<Gallery, GalleryItemHeightMeasurementMode>();
		private bool _minimized;
		private int _expandedHeight = 154;

		public Ribbon()
		{
			_contextualTabGroups = new RibbonContextualTabGroupCollection(this);
			_contextualTabGroups.Changed += ContextualTabGroups_Changed;
			_frequentlyAddedToQuickAccessToolbarControls = new QuickAccessToolbarControlCollection(null);
			_tabPages = new RibbonTabPageCollection(this);
			_quickAccessToolbarControls = new QuickAccessToolbarControlCollection(this);
			_quickAccessToolbar.BackColor = Color.Transparent;
			_quickAccessToolbar.WrapContents = false;
			_quickAccessToolbar.Padding = new Padding(0);
			Controls.Add(_quickAccessToolbar);
			UseVisualThemeForBackground = true;
			Height = 154;
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public RibbonTabPageCollection TabPages
		{
			get { return _tabPages; }
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public QuickAccessToolbarControlCollection QuickAccessToolbarControls
		{
			get { return _quickAccessToolbarControls; }
		}

		/// <summary>The groups of tab pages that show only while their group is visible.</summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public RibbonContextualTabGroupCollection ContextualTabGroups
		{
			get { return _contextualTabGroups; }
		}

		public bool ApplicationButtonVisible { get; set; } = true;

		/// <summary>The pages of the ribbon, then those of its contextual groups.</summary>
		private List<RibbonTabPage> AllTabPages
		{
			get
			{
				List<RibbonTabPage> pages = new List<RibbonTabPage>(_tabPages);
				foreach (RibbonContextualTabGroup group in _contextualTabGroups)
					pages.AddRange(group.TabPages);
				return pages;
			}
		}

		private void ContextualTabGroups_Changed(object sender, EventArgs e)
		{
			foreach (RibbonContextualTabGroup group in _contextualTabGroups)
			{
				if (group.Ribbon == this)
					continue;
				group.Ribbon = this;
				foreach (RibbonTabPage page in group.TabPages)
					OnTabPageAdded(page);
			}
		}

		internal void OnContextualTabGroupVisibleChanged()
		{
			if (_currentTabPage != null && !IsTabPageShown(_currentTabPage))
				CurrentTabPage = _tabPages.Count > 0 ? _tabPages[0] : null;
			PerformLayout();
			Invalidate();
		}

		public ControlImageCollection ApplicationButtonImages
		{
			get { return _applicationButtonImages; }
		}

		/// <summary>The controls the quick access toolbar's menu offers to add.</summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public QuickAccessToolbarControlCollection FrequentlyAddedToQuickAccessToolbarControls
		{
			get { return _frequentlyAddedToQuickAccessToolbarControls; }
		}

		public ControlImageCollection HelpButtonImages
		{
			get { return _helpButtonImages; }
		}

		public ScreenTip ApplicationButtonScreenTipData
		{
			get { return _applicationButtonScreenTipData; }
		}

		public string ApplicationButtonText { get; set; }
		public string ApplicationButtonTextWidthTemplate { get; set; }
		public string ApplicationButtonAccessibleName { get; set; }
		public string ApplicationButtonAccessibleDescription { get; set; }
		public bool ApplicationButtonAnimationEnabled { get; set; }
		public string HelpButtonAccessibleName { get; set; }
		public string HelpButtonAccessibleDescription { get; set; }
		/// <summary>
		/// This stub never draws a help button, whatever this says; the Elegant.Ui ribbon shows one
		/// beside the tab headers when it is true.
		/// </summary>
		public bool HelpButtonVisible { get; set; }
		public string MinimizeButtonAccessibleName { get; set; }
		public string MinimizeButtonAccessibleDescription { get; set; }

		public void SetGalleryItemHeightMeasurementMode(Gallery gallery, GalleryItemHeightMeasurementMode mode)
		{
			_galleryItemHeightMeasurementModes[gallery] = mode;
		}

		/// <summary>Whether only the tab headers show; a double click on a header switches it.</summary>
		public bool Minimized
		{
			get { return _minimized; }
			set
			{
				if (_minimized == value)
					return;
				_minimized = value;
				Height = value ? ToolbarHeight + HeaderHeight + 2 : _expandedHeight;
				PerformLayout();
				Invalidate();
				MinimizedChanged?.Invoke(this, EventArgs.Empty);
			}
		}

		public event EventHandler MinimizedChanged;

		protected override void OnSizeChanged(EventArgs e)
		{
			if (!_minimized)
				_expandedHeight = Height;
			base.OnSizeChanged(e);
		}

		protected override void OnMouseDoubleClick(MouseEventArgs e)
		{
			base.OnMouseDoubleClick(e);
			if (e.Button == MouseButtons.Left && e.Y >= ToolbarHeight && e.Y < ToolbarHeight + HeaderHeight && !ApplicationButtonBounds.Contains(e.Location))
				Minimized = !Minimized;
		}

		/// <summary>
		/// This stub shows no key tips, so this and the other key tip properties are only stored;
		/// the Elegant.Ui ribbon shows them over its controls when the user presses Alt.
		/// </summary>
		public string ApplicationButtonKeyTip { get; set; }
		public RibbonApplicationButtonStyle ApplicationButtonStyle
		{
			get { return _applicationButtonStyle; }
			set { _applicationButtonStyle = value; Invalidate(); }
		}

		private RibbonApplicationButtonStyle _applicationButtonStyle;

		/// <summary>The colour the style is named after, or the theme's for Office2007, Office2010 and Default.</summary>
		private Color ApplicationButtonColor
		{
			get
			{
				switch (_applicationButtonStyle)
				{
					case RibbonApplicationButtonStyle.Azure:
						return Color.FromArgb(0, 127, 255);
					case RibbonApplicationButtonStyle.Rose:
						return Color.FromArgb(255, 0, 127);
					case RibbonApplicationButtonStyle.Rust:
						return Color.FromArgb(183, 65, 14);
				}
				Color color = Color.FromName(_applicationButtonStyle.ToString());
				return color.IsKnownColor ? color : ControlPaint.Dark(Palette.Caption);
			}
		}

		/// <summary>
		/// This stub ignores the placement mode: OnLayout always puts the toolbar on the top row
		/// beside the application button, whereas the Elegant.Ui ribbon puts it below the ribbon
		/// when the mode says so.
		/// </summary>
		public QuickAccessToolbarPlacementMode QuickAccessToolbarPlacementMode { get; set; }
		public Popup ApplicationButtonPopup { get; set; }

		public RibbonTabPage CurrentTabPage
		{
			get { return _currentTabPage; }
			set
			{
				if (_currentTabPage == value)
					return;
				_currentTabPage = value;
				foreach (RibbonTabPage page in AllTabPages)
					page.Visible = page == value;
				PerformLayout();
				Invalidate();
				OnCurrentTabPageChanged(EventArgs.Empty);
			}
		}

		public event EventHandler CurrentTabPageChanged;

		protected virtual void OnCurrentTabPageChanged(EventArgs e)
		{
			CurrentTabPageChanged?.Invoke(this, e);
		}

		internal void OnTabPageAdded(RibbonTabPage page)
		{
			page.Ribbon = this;
			page.Visible = page == _currentTabPage;
			Controls.Add(page);
			if (_currentTabPage == null)
				CurrentTabPage = page;
			PerformLayout();
			Invalidate();
		}

		internal void OnTabPageRemoved(RibbonTabPage page)
		{
			Controls.Remove(page);
			if (_currentTabPage == page)
				CurrentTabPage = _tabPages.Count > 0 ? _tabPages[0] : null;
			Invalidate();
		}

		private bool _initializing;

		internal void OnQuickAccessToolbarChanged()
		{
			if (!_initializing)
				RebuildQuickAccessToolbar();
		}

		private void RebuildQuickAccessToolbar()
		{
			foreach (System.Windows.Forms.Control item in _quickAccessToolbar.Controls)
				item.Dispose();
			_quickAccessToolbar.Controls.Clear();
			foreach (IControl control in _quickAccessToolbarControls)
			{
				System.Windows.Forms.Control copy = CreateQuickAccessToolbarCopy(control);
				if (copy != null)
					_quickAccessToolbar.Controls.Add(copy);
			}
		}

		/// <summary>
		/// A control has one parent, and the originals sit in the groups, so the toolbar shows a
		/// copy of each, bound to the same command.
		/// </summary>
		private static System.Windows.Forms.Control CreateQuickAccessToolbarCopy(IControl original)
		{
			Control source = original as Control;
			if (source == null)
				return null;
			Control copy = (Control)Activator.CreateInstance(source.GetType(), true);
			copy.Name = source.Name + "QuickAccessToolbarCopy";
			copy.Text = source.Text;
			foreach (ControlImage image in source.SmallImages.Images)
				copy.SmallImages.Images.Add(image);
			copy.Margin = new Padding(1);
			if (source is ComboBox)
			{
				ComboBox sourceComboBox = (ComboBox)source, comboBox = (ComboBox)copy;
				comboBox.DrawMode = sourceComboBox.DrawMode;
				comboBox.ItemHeight = sourceComboBox.ItemHeight;
				comboBox.Editable = sourceComboBox.Editable;
				comboBox.ItemsSource = sourceComboBox;
				comboBox.Size = new Size(110, 22);
			}
			else
			{
				copy.Size = new Size(22, 22);
				copy.Text = "";
				if (source is Button && source.Command == null)
					copy.Click += (sender, e) => ((Button)source).PerformClick();
			}
			copy.CommandName = source.CommandName;
			copy.ScreenTip.Caption = source.Text;
			return copy;
		}

		private Rectangle ApplicationButtonBounds
		{
			get { return new Rectangle(2, ToolbarHeight, ApplicationButtonVisible ? ApplicationButtonWidth - 4 : 0, HeaderHeight); }
		}

		private Rectangle GetTabHeaderBounds(int index)
		{
			int x = ApplicationButtonWidth + 4;
			using (Graphics g = CreateGraphics())
			{
				for (int i = 0; i < AllTabPages.Count; i++)
				{
					int width = TextRenderer.MeasureText(g, AllTabPages[i].Text ?? "", Font).Width + 16;
					if (i == index)
						return new Rectangle(x, ToolbarHeight, width, HeaderHeight);
					if (AllTabPages[i].Visible || AllTabPages[i] == _currentTabPage || IsTabPageShown(AllTabPages[i]))
						x += width;
				}
			}
			return Rectangle.Empty;
		}

		/// <summary>Whether the page has a header: every page but a hidden contextual one.</summary>
		protected virtual bool IsTabPageShown(RibbonTabPage page)
		{
			return page.ContextualTabGroup == null || page.ContextualTabGroup.Visible;
		}

		protected override void OnLayout(LayoutEventArgs levent)
		{
			base.OnLayout(levent);
			_quickAccessToolbar.SetBounds(ApplicationButtonWidth, 1, Math.Max(0, Width - ApplicationButtonWidth), ToolbarHeight - 1);
			foreach (RibbonTabPage page in AllTabPages)
				page.SetBounds(0, ToolbarHeight + HeaderHeight, Width, Math.Max(0, Height - ToolbarHeight - HeaderHeight));
		}

		protected override void OnMouseClick(MouseEventArgs e)
		{
			base.OnMouseClick(e);
			if (e.Button != MouseButtons.Left)
				return;
			if (ApplicationButtonBounds.Contains(e.Location))
			{
				// The button opens its menu and, while the menu is open, closes it.
				if (ApplicationButtonPopup != null && ApplicationButtonPopup.IsShown)
					ApplicationButtonPopup.Hide();
				else
					ShowApplicationMenu();
				return;
			}
			for (int i = 0; i < AllTabPages.Count; i++)
			{
				if (IsTabPageShown(AllTabPages[i]) && GetTabHeaderBounds(i).Contains(e.Location))
				{
					CurrentTabPage = AllTabPages[i];
					return;
				}
			}
		}

		/// <summary>Opens the application menu below the application button, as its click does.</summary>
		public void ShowApplicationMenu()
		{
			if (ApplicationButtonPopup == null)
				return;
			Rectangle r = ApplicationButtonBounds;
			ApplicationButtonPopup.Show(this, PointToScreen(new Point(r.Left, r.Bottom)));
		}

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			Graphics g = e.Graphics;
			using (Brush caption = new SolidBrush(Palette.Caption))
				g.FillRectangle(caption, 0, 0, Width, ToolbarHeight + HeaderHeight);
			Rectangle app = ApplicationButtonBounds;
			using (Brush brush = new SolidBrush(ApplicationButtonColor))
				g.FillRectangle(brush, app);
			Image image = _applicationButtonImages.GetImage("Normal");
			if (image != null)
				g.DrawImage(image, new Rectangle(app.Left + (app.Width - 20) / 2, app.Top + 2, 20, 20));
			for (int i = 0; i < AllTabPages.Count; i++)
			{
				if (!IsTabPageShown(AllTabPages[i]))
					continue;
				Rectangle r = GetTabHeaderBounds(i);
				if (AllTabPages[i] == _currentTabPage)
				{
					using (Brush brush = new SolidBrush(Palette.Background))
						g.FillRectangle(brush, r);
					using (Pen pen = new Pen(Palette.Border))
						g.DrawRectangle(pen, r.Left, r.Top, r.Width - 1, r.Height);
				}
				if (AllTabPages[i].ContextualTabGroup != null)
				{
					using (Brush brush = new SolidBrush(AllTabPages[i].ContextualTabGroup.Color == RibbonContextualTabGroupColor.Orange ? Color.Orange : Color.LightGreen))
						g.FillRectangle(brush, r.Left, r.Top, r.Width, 4);
				}
				TextRenderer.DrawText(g, AllTabPages[i].Text, Font, r, Palette.Foreground, TextFormatFlags.HorizontalCenter | TextFormatFlags.VerticalCenter);
			}
			using (Pen pen = new Pen(Palette.Border))
				g.DrawLine(pen, 0, Height - 1, Width, Height - 1);
		}

		public void BeginInit()
		{
			_initializing = true;
		}

		public void EndInit()
		{
			_initializing = false;
			RebuildQuickAccessToolbar();
		}
	}

	/// <summary>A page of the ribbon; it lays out its groups from left to right.</summary>
	public partial class RibbonTabPage : Control, ISupportInitialize
	{
		public RibbonTabPage()
		{
			UseVisualThemeForBackground = true;
		}

		[Browsable(false)]
		public Ribbon Ribbon { get; internal set; }

		/// <summary>The contextual group the page belongs to, if any.</summary>
		[Browsable(false)]
		public RibbonContextualTabGroup ContextualTabGroup { get; internal set; }

		protected override void OnLayout(LayoutEventArgs levent)
		{
			base.OnLayout(levent);
			// The groups' own layouts, which the fitting sets off, ask the page to lay out again.
			if (_fitting)
				return;
			FitGroups();
			int x = 4;
			foreach (System.Windows.Forms.Control control in Controls)
			{
				if (IsHidden(control))
					continue;
				int width = control is RibbonGroup ? ((RibbonGroup)control).GetPreferredSize(Size.Empty).Width : control.Width;
				control.SetBounds(MirroredLeft(this, x, width), 3, width, Math.Max(0, Height - 6));
				x += width + 2;
			}
		}

		/// <summary>
		/// Reduces the groups, from the right, step by step until they fit the page: large controls
		/// become small, then show their image only, then the group collapses.
		/// </summary>
		private bool _fitting;

		private void FitGroups()
		{
			if (Width <= 0)
				return;
			_fitting = true;
			try
			{
				FitGroupsCore();
			}
			finally
			{
				_fitting = false;
			}
		}

		private void FitGroupsCore()
		{
			List<RibbonGroup> groups = new List<RibbonGroup>();
			foreach (System.Windows.Forms.Control control in Controls)
			{
				if (control is RibbonGroup && !IsHidden(control))
					groups.Add((RibbonGroup)control);
			}
			foreach (RibbonGroup group in groups)
				group.Reduction = 0;
			for (int step = 1; step <= RibbonGroup.CollapsedReduction && GetGroupsWidth(groups) > Width - 4; step++)
			{
				for (int i = groups.Count - 1; i >= 0 && GetGroupsWidth(groups) > Width - 4; i--)
					groups[i].Reduction = step;
			}
		}

		/// <summary>The left of a child laid out from the left, mirrored in a right-to-left parent.</summary>
		internal static int MirroredLeft(System.Windows.Forms.Control parent, int left, int width)
		{
			return parent.RightToLeft == RightToLeft.Yes ? parent.Width - left - width : left;
		}

		protected override void OnRightToLeftChanged(EventArgs e)
		{
			base.OnRightToLeftChanged(e);
			PerformLayout();
		}

		private static int GetGroupsWidth(List<RibbonGroup> groups)
		{
			int width = 4;
			foreach (RibbonGroup group in groups)
				width += group.GetPreferredSize(Size.Empty).Width + 2;
			return width;
		}

		protected override void OnControlAdded(ControlEventArgs e)
		{
			base.OnControlAdded(e);
			PerformLayout();
		}

		public void BeginInit()
		{
		}

		public void EndInit()
		{
		}
	}

	/// <summary>
	/// A group of the ribbon: it lays out its controls in columns (a tall control takes a column of
	/// its own, shorter ones stack three to a column) above its caption.
	/// </summary>
	public partial class RibbonGroup : Control, ISupportInitialize
	{
		private const int CaptionHeight = 18;
		private const int RowHeight = 24;

		public RibbonGroup()
		{
			UseVisualThemeForBackground = true;
		}

		private readonly ScreenTip _dialogLauncherButtonScreenTip = new ScreenTip();
		private readonly Dictionary<System.Windows.Forms.Control, bool> _flowBreaks = new Dictionary<System.Windows.Forms.Control, bool>();
		private bool _expanded = true;

		/// <summary>
		/// This stub never draws a dialog launcher button, so this and the other launcher
		/// properties only hold values; the Elegant.Ui group shows the button in the corner of its
		/// caption when this is true.
		/// </summary>
		public bool DialogLauncherButtonVisible { get; set; }
		public bool DialogLauncherButtonEnabled { get; set; } = true;
		public string DialogLauncherButtonCommandName { get; set; }
		public string DialogLauncherButtonKeyTip { get; set; }

		public ScreenTip DialogLauncherButtonScreenTip
		{
			get { return _dialogLauncherButtonScreenTip; }
		}

		/// <summary>Whether the group shows its controls; a collapsed group is a button that opens them.</summary>
		public bool Expanded
		{
			get { return _expanded; }
			set
			{
				if (_expanded == value)
					return;
				_expanded = value;
				PerformLayout();
				Invalidate();
			}
		}

		/// <summary>Makes the control start a new column.</summary>
		public void SetFlowBreak(System.Windows.Forms.Control control, bool value)
		{
			_flowBreaks[control] = value;
			PerformLayout();
		}

		/// <summary>Plain: the layout group the control shares with its neighbours.</summary>
		public void SetLayoutGroupName(System.Windows.Forms.Control control, string name)
		{
		}

		/// <summary>Plain: the keys that reach the control.</summary>
		public void SetShortcutKeys(System.Windows.Forms.Control control, Keys keys)
		{
		}

		/// <summary>Plain: whether the control is spread over the group's height.</summary>
		public void SetVerticallyDistributed(System.Windows.Forms.Control control, bool value)
		{
		}

		internal const int CollapsedReduction = 3;
		private readonly Dictionary<System.Windows.Forms.Control, Size> _naturalSizes = new Dictionary<System.Windows.Forms.Control, Size>();

		private bool _applying;

		/// <summary>The size the control was last given by others than the group's layout, which reductions change.</summary>
		private Size NaturalSize(System.Windows.Forms.Control control)
		{
			Size size;
			return _naturalSizes.TryGetValue(control, out size) ? size : control.Size;
		}

		private void Control_SizeChanged(object sender, EventArgs e)
		{
			if (!_applying)
				_naturalSizes[(System.Windows.Forms.Control)sender] = ((System.Windows.Forms.Control)sender).Size;
		}

		protected override void OnRightToLeftChanged(EventArgs e)
		{
			base.OnRightToLeftChanged(e);
			PerformLayout();
		}

		private int _reduction;

		/// <summary>
		/// How far the tab page reduced the group to fit: 0 not at all, 1 large controls are small,
		/// 2 small controls show their image only, 3 the group is collapsed.
		/// </summary>
		internal int Reduction
		{
			get { return _reduction; }
			set
			{
				if (_reduction == value)
					return;
				_reduction = value;
				Expanded = value < CollapsedReduction;
				PerformLayout();
			}
		}

		/// <summary>Whether the control's level range (or fixed level) allows the level.</summary>
		private static bool AllowsLevel(Control control, string level)
		{
			string fixedLevel = control.InformativenessFixedLevel, minimum = control.InformativenessMinimumLevel;
			if (fixedLevel != null)
				return fixedLevel.EndsWith(":" + level);
			return minimum == null || !minimum.EndsWith("LargeImageWithText") || level == "LargeImageWithText";
		}

		private bool IsTall(System.Windows.Forms.Control control)
		{
			if (control is Gallery)
				return true;
			Control elegant = control as Control;
			if (elegant != null && ((string)elegant.InformativenessMinimumLevel ?? "").EndsWith("LargeImageWithText"))
				return true;
			if (_reduction > 0 && elegant != null && AllowsLevel(elegant, "SmallImageWithText"))
				return false;
			return NaturalSize(control).Height > RowHeight * 2 - 4;
		}

		/// <summary>Whether a small control shows its image only.</summary>
		private bool IsImageOnly(System.Windows.Forms.Control control)
		{
			Control elegant = control as Control;
			if (elegant == null || !(control is Button) || control is DropDown || IsTall(control) || elegant.SmallImages.GetImage("Normal") == null)
				return false;
			if (((string)elegant.InformativenessMaximumLevel ?? "").EndsWith("Normal"))
				return true;
			return _reduction >= 2 && AllowsLevel(elegant, "SmallImage") && !elegant.InformativenessExcludedLevels.Contains("Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImage");
		}

		private Size GetItemSize(System.Windows.Forms.Control control)
		{
			if (control is Separator)
				return new Size(2, 0);
			Size preferred = control.GetPreferredSize(Size.Empty);
			// A labelled editor takes the room of its label and its editor, not the designer's width.
			int width = NaturalSize(control).Width > 0 && !control.AutoSize && !(control is InputControlWithLabel) ? NaturalSize(control).Width : preferred.Width;
			if (IsImageOnly(control))
				width = RowHeight - 2;
			return new Size(Math.Max(width, 8), NaturalSize(control).Height > 0 ? NaturalSize(control).Height : RowHeight - 2);
		}

		/// <summary>Records the level the layout gave the control, for those who show it.</summary>
		private void SetInformativeness(Control control)
		{
			string type;
			string[] levels;
			string level;
			if (control is Gallery)
			{
				type = "RibbonGroupGalleryInformativenessLevel";
				levels = new[] { "DropDownSmallImageWithText", "DropDownLargeImageWithText", "Expanded" };
				level = ((Gallery)control).IsDropDown ? "DropDownLargeImageWithText" : "Expanded";
			}
			else if (control is InputControlWithLabel)
			{
				type = control.GetType().Name + "InformativenessLevel";
				levels = new[] { control.GetType().Name, control.GetType().Name + "WithImage", control.GetType().Name + "WithLabel", control.GetType().Name + "WithImageAndLabel" };
				string given = control.InformativenessFixedLevel ?? control.InformativenessMaximumLevel;
				level = given != null ? given.Substring(given.LastIndexOf(':') + 1) : levels[levels.Length - 1];
			}
			else
			{
				type = "RibbonGroupButtonInformativenessLevel";
				levels = new[] { "SmallImage", "SmallImageWithText", "LargeImageWithText" };
				level = IsTall(control) ? "LargeImageWithText" : IsImageOnly(control) ? "SmallImage" : "SmallImageWithText";
			}
			int index = Math.Max(0, Array.IndexOf(levels, level));
			string minimum = control.InformativenessFixedLevel ?? control.InformativenessMinimumLevel ?? "Elegant.Ui." + type + ":" + levels[0];
			string maximum = control.InformativenessFixedLevel ?? control.InformativenessMaximumLevel ?? "Elegant.Ui." + type + ":" + levels[levels.Length - 1];
			control.Informativeness = new ControlInformativeness(level, (index + 1) * 100 / levels.Length, minimum, maximum);
		}

		/// <summary>Lays the controls out and returns the width they take.</summary>
		private int LayoutItems(bool apply)
		{
			bool applying = _applying;
			_applying = apply;
			try
			{
				return LayoutItemsCore(apply);
			}
			finally
			{
				_applying = applying;
			}
		}

		private int LayoutItemsCore(bool apply)
		{
			int contentHeight = Math.Max(RowHeight, Height - CaptionHeight - 2);
			int x = 4, row = 0, columnWidth = 0;
			foreach (System.Windows.Forms.Control control in Controls)
			{
				if (IsHidden(control))
					continue;
				if (!_expanded)
				{
					// A collapsed group keeps its controls, at their size, out of sight.
					if (apply)
						control.SetBounds(-10000, 2, GetItemSize(control).Width, Math.Min(GetItemSize(control).Height, RowHeight - 2));
					continue;
				}
				if (apply && control is Control)
					SetInformativeness((Control)control);
				Size size = GetItemSize(control);
				if (IsTall(control) || control is Separator)
				{
					if (row > 0)
					{
						x += columnWidth + 2;
						row = 0;
						columnWidth = 0;
					}
					int width = control is Separator ? 2 : size.Width;
					if (apply)
						control.SetBounds(RibbonTabPage.MirroredLeft(this, x + (control is Separator ? 2 : 0), width), 2, width, contentHeight - 4);
					x += width + (control is Separator ? 6 : 2);
					continue;
				}
				if (apply)
					control.SetBounds(RibbonTabPage.MirroredLeft(this, x, size.Width), 2 + row * RowHeight, size.Width, Math.Min(size.Height, RowHeight - 2));
				columnWidth = Math.Max(columnWidth, size.Width);
				row++;
				if (row == 3 || 2 + (row + 1) * RowHeight > contentHeight + 2)
				{
					x += columnWidth + 2;
					row = 0;
					columnWidth = 0;
				}
			}
			if (row > 0)
				x += columnWidth + 2;
			return x + 2;
		}

		public override Size GetPreferredSize(Size proposedSize)
		{
			int captionWidth = TextRenderer.MeasureText(Text ?? "", Font).Width + 12;
			return new Size(Math.Max(LayoutItems(false), captionWidth), Height);
		}

		protected override void OnLayout(LayoutEventArgs levent)
		{
			base.OnLayout(levent);
			LayoutItems(true);
			if (Parent != null && Width != GetPreferredSize(Size.Empty).Width)
				Parent.PerformLayout();
		}

		protected override void OnControlAdded(ControlEventArgs e)
		{
			base.OnControlAdded(e);
			e.Control.SizeChanged += Control_SizeChanged;
			_naturalSizes[e.Control] = e.Control.Size;
			// A control added at run time takes its preferred width and a row's height (Mono has
			// already made the window of one with no size 1 x 1 by now).
			if (IsHandleCreated)
				e.Control.Size = new Size(e.Control.GetPreferredSize(Size.Empty).Width, RowHeight - 2);
			PerformLayout();
			FitPage();
		}

		protected override void OnControlRemoved(ControlEventArgs e)
		{
			base.OnControlRemoved(e);
			_naturalSizes.Remove(e.Control);
			e.Control.SizeChanged -= Control_SizeChanged;
			PerformLayout();
			FitPage();
		}

		private Popup _popup;
		private RibbonGroup _popupGroup;
		private bool _movingControls;

		/// <summary>The group's controls changed: the page fits its groups again (a collapsed group keeps its width).</summary>
		private void FitPage()
		{
			if (Parent != null && !_movingControls)
				Parent.PerformLayout();
		}

		/// <summary>A click on a collapsed group opens its controls below it, in a popup, until the popup closes.</summary>
		protected override void OnClick(EventArgs e)
		{
			base.OnClick(e);
			if (_expanded || (_popup != null && _popup.IsShown))
				return;
			if (_popup == null)
			{
				_popupGroup = new RibbonGroup();
				_popup = new Popup { Size = Size, SizeToContentMode = SizeToContentMode.Width, Child = _popupGroup };
				_popup.Hidden += (sender, args) => MoveControls(_popupGroup, this);
			}
			_popupGroup.Text = Text;
			MoveControls(this, _popupGroup);
			// Below the group, moved left as far as the screen needs.
			Rectangle r = RectangleToScreen(ClientRectangle);
			_popup.Show(this, new Point(Math.Min(r.Left, Screen.FromControl(this).WorkingArea.Right - _popupGroup.GetPreferredSize(Size.Empty).Width), r.Bottom));
		}

		/// <summary>Moves the controls between the group and its popup's group, with the sizes the group gave them.</summary>
		private void MoveControls(RibbonGroup from, RibbonGroup to)
		{
			System.Windows.Forms.Control[] controls = new System.Windows.Forms.Control[from.Controls.Count];
			from.Controls.CopyTo(controls, 0);
			_movingControls = true;
			foreach (System.Windows.Forms.Control control in controls)
			{
				Size size = from.NaturalSize(control);
				to.Controls.Add(control);
				to._naturalSizes[control] = size;
			}
			_movingControls = false;
			to.PerformLayout();
		}

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			Rectangle caption = new Rectangle(0, Height - CaptionHeight, Width, CaptionHeight);
			using (Brush brush = new SolidBrush(Palette.Caption))
				e.Graphics.FillRectangle(brush, caption);
			TextRenderer.DrawText(e.Graphics, Text, Font, caption, Palette.Foreground, TextFormatFlags.HorizontalCenter | TextFormatFlags.VerticalCenter);
			using (Pen pen = new Pen(Palette.Border))
				e.Graphics.DrawRectangle(pen, 0, 0, Width - 1, Height - 1);
		}

		public void BeginInit()
		{
		}

		public void EndInit()
		{
		}
	}

	/// <summary>Tab pages of the ribbon that show, under a caption, only while the group is visible.</summary>
	public partial class RibbonContextualTabGroup : Component
	{
		private readonly RibbonTabPageCollection _tabPages;
		private bool _visible = true;

		public RibbonContextualTabGroup()
		{
			_tabPages = new RibbonTabPageCollection(this);
		}

		public RibbonContextualTabGroup(IContainer container)
			: this()
		{
			container.Add(this);
		}

		/// <summary>
		/// This stub never draws the caption: Ribbon paints only a coloured strip on the group's
		/// tab headers, whereas the Elegant.Ui ribbon shows the caption above the group's tabs.
		/// </summary>
		public string Caption { get; set; }
		public RibbonContextualTabGroupColor Color { get; set; }

		[Browsable(false)]
		public Ribbon Ribbon { get; internal set; }

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public RibbonTabPageCollection TabPages
		{
			get { return _tabPages; }
		}

		public bool Visible
		{
			get { return _visible; }
			set
			{
				if (_visible == value)
					return;
				_visible = value;
				if (Ribbon != null)
					Ribbon.OnContextualTabGroupVisibleChanged();
			}
		}
	}
}
