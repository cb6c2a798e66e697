// Stand-in for the Elegant.Ui library (not in the repository): popups, popup menus, the
// application menu and drop-down buttons.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	public enum PopupPlacementMode
	{
		Bottom,
		Right,
		Left,
		Top,
		Absolute,
		Custom,
		Automatic,
		BelowAlignedLeft,
		BelowControlBeginning,
		BelowLeft,
		BelowRight,
		BottomLeft,
		FitToScreen,
		FitToScreenIfNeeded,
		MinimalOverlap,
		RightAlignedTop,
		RightCenter,
		RightDown,
		RightOfControl,
		RightOfItem,
		RightOfOwner,
		RightOrTop,
		RightTop,
		Under,
		CustomWithOffset,
		Manual,
		BottomRight,
	}

	public enum PopupMenuButtonInformativenessLevel
	{
		Advanced,
	}

	public enum SizeToContentMode
	{
		None,
		Width,
		Height,
		WidthAndHeight,
	}

	/// <summary>
	/// A control shown in a window of its own above the others, placed beside the control that
	/// opens it, and hidden when the user works elsewhere.
	/// </summary>
	public partial class Popup : Control, ISupportInitialize
	{
		private static readonly List<Popup> _shownPopups = new List<Popup>();
		private PopupHostForm _host;

		public Popup()
		{
			base.Visible = false;
			UseVisualThemeForBackground = true;
		}

		/// <summary>The direction of popups opened from now on.</summary>
		public static RightToLeft DefaultRightToLeft { get; set; }

		public bool AutoCloseOnHide { get; set; }
		public bool KeepPopupsWithOffsetPlacementWithinPlacementArea { get; set; }
		public bool HideByClickingOnParentControl { get; set; }
		public PopupPlacementMode PlacementMode { get; set; }
		public Size PlacementOffset { get; set; }
		public SizeToContentMode SizeToContentMode { get; set; }
		private System.Windows.Forms.Control _child;

		/// <summary>The control the popup shows, filling it; with SizeToContentMode the popup takes its preferred size.</summary>
		public System.Windows.Forms.Control Child
		{
			get { return _child; }
			set
			{
				if (_child != null)
					Controls.Remove(_child);
				_child = value;
				if (value != null)
				{
					value.Dock = DockStyle.Fill;
					Controls.Add(value);
				}
			}
		}

		/// <summary>The control that opened the popup.</summary>
		public System.Windows.Forms.Control PlacementControl { get; private set; }

		public bool IsShown
		{
			get { return _host != null && _host.Visible; }
		}

		public event EventHandler Showing;
		public event EventHandler Hidden;

		/// <summary>The size the popup takes when shown.</summary>
		protected virtual Size MeasureContent()
		{
			if (_child != null && SizeToContentMode != SizeToContentMode.None)
			{
				Size size = _child.GetPreferredSize(Size.Empty);
				return new Size(SizeToContentMode == SizeToContentMode.Height ? Width : size.Width, SizeToContentMode == SizeToContentMode.Width ? Height : size.Height);
			}
			return Size;
		}

		/// <summary>Shows the popup beside <paramref name="placementControl"/> as PlacementMode says.</summary>
		public void Show(System.Windows.Forms.Control placementControl)
		{
			PlacementControl = placementControl;
			Rectangle r = placementControl.RectangleToScreen(placementControl.ClientRectangle);
			Point location = PlacementMode == PopupPlacementMode.Right ? new Point(r.Right, r.Top) : PlacementMode == PopupPlacementMode.Left ? new Point(r.Left - Width, r.Top) : PlacementMode == PopupPlacementMode.Top ? new Point(r.Left, r.Top - MeasureContent().Height)
				: PlacementMode == PopupPlacementMode.BottomRight ? new Point(r.Right - MeasureContent().Width, r.Bottom) : new Point(r.Left, r.Bottom);
			Show(placementControl, location + PlacementOffset);
		}

		public void Show(System.Windows.Forms.Control owner, Point screenLocation)
		{
			PlacementControl = owner;
			OnShowing();
			OnShowing(EventArgs.Empty);
			if (_host == null)
				_host = new PopupHostForm(this);
			Size size = MeasureContent();
			base.Visible = true;
			Dock = DockStyle.Fill;
			_host.ClientSize = size;
			_host.Location = screenLocation;
			// A popup that sets no direction of its own takes the default direction.
			_host.RightToLeft = DefaultRightToLeft;
			Form ownerForm = owner == null ? null : owner.FindForm();
			_host.Owner = ownerForm is PopupHostForm ? ownerForm.Owner : ownerForm;
			if (!_shownPopups.Contains(this))
				_shownPopups.Add(this);
			if (!_outsideClickFilterAdded)
			{
				Application.AddMessageFilter(new OutsideClickFilter());
				_outsideClickFilterAdded = true;
			}
			_host.Show();
			PerformLayout();
		}

		protected virtual void OnShowing(EventArgs e)
		{
			Showing?.Invoke(this, e);
		}

		public new void Hide()
		{
			foreach (Popup child in _shownPopups.FindAll(p => p.GetParentPopup() == this))
				child.Hide();
			if (_host != null && _host.Visible)
			{
				_host.Hide();
				_shownPopups.Remove(this);
				OnHidden(EventArgs.Empty);
				OnHidingAnimationStopped();
			}
		}

		/// <summary>Called before the popup shows.</summary>
		protected virtual void OnShowing()
		{
		}

		/// <summary>Called when the popup has gone (there is no hiding animation here).</summary>
		protected virtual void OnHidingAnimationStopped()
		{
		}

		protected virtual void OnHidden(EventArgs e)
		{
			Hidden?.Invoke(this, e);
		}

		/// <summary>Hides this popup and the popups that opened it.</summary>
		public void HideAll()
		{
			Popup parent = GetParentPopup();
			Hide();
			if (parent != null)
				parent.HideAll();
		}

		/// <summary>The popup that holds the control that opened this one, if any.</summary>
		public Popup GetParentPopup()
		{
			for (System.Windows.Forms.Control c = PlacementControl; c != null; c = c.Parent)
			{
				if (c is Popup && c != this)
					return (Popup)c;
			}
			return null;
		}

		/// <summary>The popup that holds <paramref name="control"/>, if any.</summary>
		public static Popup GetParentPopup(System.Windows.Forms.Control control)
		{
			for (System.Windows.Forms.Control c = control; c != null; c = c.Parent)
			{
				if (c is Popup)
					return (Popup)c;
			}
			return null;
		}

		public void BeginInit()
		{
		}

		public void EndInit()
		{
		}

		protected override void Dispose(bool disposing)
		{
			if (disposing && _host != null)
			{
				_shownPopups.Remove(this);
				PopupHostForm host = _host;
				_host = null;
				host.Controls.Remove(this);
				host.Dispose();
			}
			base.Dispose(disposing);
		}

		[ThreadStatic]
		private static bool _outsideClickFilterAdded;

		/// <summary>Whether the control lies in the popup, in a popup opened from it, or in the control that opened it.</summary>
		private static bool IsWithin(System.Windows.Forms.Control target, Popup popup)
		{
			for (System.Windows.Forms.Control c = target; c != null; c = c.Parent)
			{
				if (c == popup.PlacementControl)
					return true;
				for (Popup p = c as Popup; p != null; p = p.GetParentPopup())
				{
					if (p == popup)
						return true;
				}
			}
			return false;
		}

		/// <summary>Hides the open popups when the user presses a mouse button outside them.</summary>
		private class OutsideClickFilter : IMessageFilter
		{
			public bool PreFilterMessage(ref Message m)
			{
				const int WM_LBUTTONDOWN = 0x201, WM_RBUTTONDOWN = 0x204, WM_NCLBUTTONDOWN = 0xA1;
				if ((m.Msg == WM_LBUTTONDOWN || m.Msg == WM_RBUTTONDOWN || m.Msg == WM_NCLBUTTONDOWN) && _shownPopups.Count > 0)
				{
					System.Windows.Forms.Control target = System.Windows.Forms.Control.FromHandle(m.HWnd);
					foreach (Popup popup in _shownPopups.ToArray())
					{
						if (popup.GetParentPopup() == null && !IsWithin(target, popup))
							popup.Hide();
					}
				}
				return false;
			}
		}

		/// <summary>The borderless window a popup is shown in; it hides the popup when the user
		/// works elsewhere, unless a popup opened from this one is open.</summary>
		private class PopupHostForm : Form
		{
			private readonly Popup _popup;

			public PopupHostForm(Popup popup)
			{
				_popup = popup;
				FormBorderStyle = FormBorderStyle.None;
				ShowInTaskbar = false;
				StartPosition = FormStartPosition.Manual;
				Controls.Add(popup);
			}

			protected override void OnDeactivate(EventArgs e)
			{
				base.OnDeactivate(e);
				if (!_shownPopups.Exists(p => p != _popup && p.GetParentPopup() == _popup))
					_popup.Hide();
			}
		}
	}

	/// <summary>A popup that lists its items one under another.</summary>
	public partial class PopupMenu : Popup
	{
		public PopupMenu()
		{
			Padding = new Padding(2);
		}

		public PopupMenu(IContainer container)
			: this()
		{
			container.Add(this);
		}

		/// <summary>The items of the menu.</summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public ControlCollection Items
		{
			get { return Controls; }
		}

		protected override Size MeasureContent()
		{
			int width = 100, height = Padding.Vertical;
			foreach (System.Windows.Forms.Control item in Items)
			{
				Size size = item.GetPreferredSize(Size.Empty);
				width = Math.Max(width, Math.Max(size.Width, item.Width) + Padding.Horizontal);
				height += Math.Max(item.Height, 22);
			}
			return new Size(width, Math.Max(height, 10));
		}

		protected override void OnLayout(LayoutEventArgs levent)
		{
			base.OnLayout(levent);
			int y = Padding.Top;
			foreach (System.Windows.Forms.Control item in Items)
			{
				int height = Math.Max(item.Height, 22);
				item.SetBounds(Padding.Left, y, Width - Padding.Horizontal, height);
				y += height;
			}
		}

		protected override void OnControlAdded(ControlEventArgs e)
		{
			base.OnControlAdded(e);
			e.Control.Click += Item_Click;
		}

		protected override void OnControlRemoved(ControlEventArgs e)
		{
			e.Control.Click -= Item_Click;
			base.OnControlRemoved(e);
		}

		private void Item_Click(object sender, EventArgs e)
		{
			// A click on an item that opens no popup of its own closes the menu chain.
			if (!(sender is DropDown))
				HideAll();
		}

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			using (Pen pen = new Pen(Palette.Border))
				e.Graphics.DrawRectangle(pen, 0, 0, Width - 1, Height - 1);
		}
	}

	/// <summary>The menu that a right click on a control opens; its items can read which control that was.</summary>
	public partial class ContextMenu : PopupMenu
	{
		/// <summary>The control the menu was opened on.</summary>
		public System.Windows.Forms.Control ContextMenuControl
		{
			get { return PlacementControl; }
		}
	}

	/// <summary>The right pane of the application menu, opened by a drop-down of the menu.</summary>
	public partial class ApplicationMenuRightPanePopupMenu : PopupMenu
	{
		public ApplicationMenuRightPanePopupMenu()
		{
		}

		public ApplicationMenuRightPanePopupMenu(IContainer container)
		{
			container.Add(this);
		}
	}

	/// <summary>
	/// The menu that the ribbon's application button opens: its items on the left, a right pane,
	/// and the Options and Exit buttons at the bottom.
	/// </summary>
	public partial class ApplicationMenu : Popup
	{
		private readonly System.Windows.Forms.Panel _itemsPanel = new System.Windows.Forms.Panel();
		private readonly System.Windows.Forms.Panel _rightPane = new System.Windows.Forms.Panel();
		private readonly Button _exitButton = new Button();
		private readonly Button _optionsButton = new Button();
		private System.Windows.Forms.Control _rightPaneControl;

		public ApplicationMenu()
		{
			_itemsPanel.BackColor = Color.Transparent;
			_rightPane.BackColor = Color.White;
			_exitButton.Name = "ExitButton";
			_exitButton.Text = "Exit";
			_exitButton.Click += (sender, e) => { HideAll(); OnExitButtonClick(EventArgs.Empty); };
			_optionsButton.Name = "OptionsButton";
			_optionsButton.Text = "Options";
			_optionsButton.Click += (sender, e) => { HideAll(); OnOptionsButtonClick(EventArgs.Empty); };
			_itemsPanel.ControlAdded += (sender, e) => e.Control.Click += Item_Click;
			Controls.Add(_itemsPanel);
			Controls.Add(_rightPane);
			Controls.Add(_optionsButton);
			Controls.Add(_exitButton);
		}

		public ApplicationMenu(IContainer container)
			: this()
		{
			container.Add(this);
		}

		/// <summary>The least height of the items and right pane.</summary>
		public int ContentMinimumHeight { get; set; }

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public ControlCollection Items
		{
			get { return _itemsPanel.Controls; }
		}

		public System.Windows.Forms.Control RightPaneControl
		{
			get { return _rightPaneControl; }
			set
			{
				if (_rightPaneControl != null)
					_rightPane.Controls.Remove(_rightPaneControl);
				_rightPaneControl = value;
				if (value != null)
				{
					value.Dock = DockStyle.Fill;
					_rightPane.Controls.Add(value);
				}
			}
		}

		public string ExitButtonAccessibleName { get; set; }
		public string ExitButtonAccessibleDescription { get; set; }
		public string OptionsButtonAccessibleName { get; set; }
		public string OptionsButtonAccessibleDescription { get; set; }

		public string ExitButtonCommandName
		{
			get { return _exitButton.CommandName; }
			set { _exitButton.CommandName = value; }
		}

		public string OptionsButtonCommandName
		{
			get { return _optionsButton.CommandName; }
			set { _optionsButton.CommandName = value; }
		}

		public ControlImageCollection ExitButtonImages
		{
			get { return _exitButton.SmallImages; }
		}

		public ControlImageCollection OptionsButtonImages
		{
			get { return _optionsButton.SmallImages; }
		}

		public event EventHandler ExitButtonClick;
		public event EventHandler OptionsButtonClick;

		protected virtual void OnExitButtonClick(EventArgs e)
		{
			ExitButtonClick?.Invoke(this, e);
		}

		protected virtual void OnOptionsButtonClick(EventArgs e)
		{
			OptionsButtonClick?.Invoke(this, e);
		}

		private void Item_Click(object sender, EventArgs e)
		{
			if (!(sender is DropDown))
				HideAll();
		}

		private int ItemsWidth
		{
			get
			{
				int width = 160;
				foreach (System.Windows.Forms.Control item in Items)
					width = Math.Max(width, item.GetPreferredSize(Size.Empty).Width + 40);
				return width;
			}
		}

		protected override Size MeasureContent()
		{
			int height = 0;
			foreach (System.Windows.Forms.Control item in Items)
				height += item.Height > 0 ? item.Height : 38;
			return new Size(ItemsWidth + 300 + 8, Math.Max(height, 200) + 40);
		}

		protected override void OnLayout(LayoutEventArgs levent)
		{
			base.OnLayout(levent);
			int itemsWidth = ItemsWidth;
			_itemsPanel.SetBounds(4, 4, itemsWidth, Height - 40);
			_rightPane.SetBounds(itemsWidth + 4, 4, Width - itemsWidth - 8, Height - 40);
			int y = 0;
			foreach (System.Windows.Forms.Control item in Items)
			{
				int height = item.Height > 0 ? item.Height : 38;
				item.SetBounds(0, y, itemsWidth, height);
				y += height;
			}
			_exitButton.SetBounds(Width - 84, Height - 32, 80, 26);
			_optionsButton.SetBounds(Width - 172, Height - 32, 84, 26);
		}
	}

	/// <summary>A button that opens its popup.</summary>
	public enum DropDownState
	{
		Closed,
		Dropping,
		Open,
	}

	[ToolboxItem(true)]
	public partial class DropDown : Button
	{
		public Popup Popup { get; set; }
		/// <summary>Manual: the popup's own PlacementMode places it.</summary>
		public PopupPlacementMode PopupPlacementMode { get; set; }
		public bool TogglePopupByClickWhenOpen { get; set; }

		public bool IsPopupOpen
		{
			get { return Popup != null && Popup.IsShown; }
		}

		protected override void OnClick(EventArgs e)
		{
			base.OnClick(e);
			if (Popup == null)
				return;
			if (Popup.IsShown)
				Popup.Hide();
			else
				Popup.Show(this);
		}

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			base.OnPaintForeground(e);
			int x = Width - 10, y = Height / 2 - 1;
			using (Brush brush = new SolidBrush(Palette.Foreground))
				e.Graphics.FillPolygon(brush, new[] { new Point(x, y), new Point(x + 6, y), new Point(x + 3, y + 3) });
		}
	}

	/// <summary>A list of recently used documents, for the application menu's right pane.</summary>
	public partial class RecentDocumentsControl : Control
	{
		private readonly ListBox _list = new ListBox();

		public RecentDocumentsControl()
		{
			_list.Dock = DockStyle.Fill;
			_list.BorderStyle = BorderStyle.None;
			Controls.Add(_list);
		}

		public ListBox.ObjectCollection Items
		{
			get { return _list.Items; }
		}
	}
}
