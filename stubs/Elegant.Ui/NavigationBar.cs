// Stand-in for the Elegant.Ui library (not in the repository): the grouped navigation bar, its
// groups, items containers and items, and the Outlook icon bar.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	public enum GroupedNavigationBarBehaviorMode
	{
		/// <summary>Each group opens and closes on its own; the groups scroll.</summary>
		Normal,
		/// <summary>One group is open at a time; the groups scroll.</summary>
		Accordion,
		/// <summary>The open group fills the bar; the other headers sit at the bottom.</summary>
		Outlook,
		OutlookExplorerBar,
	}

	public enum GroupedNavigationBarItemDisplayMode
	{
		Small,
		Large,
		LargeImageOnly,
		ThumbnailWithText,
	}

	public enum GroupedNavigationBarGroupHeaderImageMode
	{
		Small,
		SmallImageAndCaption,
	}

	public enum GroupedNavigationBarItemActionMode
	{
		ActByClickingItemArea,
		ExecuteWhenMouseHoverItemOrOnArrows,
	}

	public enum NavigationBarCaptionMinimizeButtonDirection
	{
		PointingLeft,
		PointingDown,
	}

	public enum NavigationBarGroupContentSizeMode
	{
		/// <summary>The content keeps its own height (an items container: its items' height).</summary>
		Auto,
		/// <summary>The content takes the height it asks for at the bar's width.</summary>
		FixedControlSize,
	}

	public enum NavigationBarHitTestResultType
	{
		None,
		Caption,
		MinimizeButton,
		CloseButton,
		MinimizedContent,
		GroupHeader,
		OutlookHeadersSplitter,
		Item,
		Content,
	}

	public class NavigationBarHitTestResult
	{
		public NavigationBarHitTestResult(NavigationBarHitTestResultType type, object target)
		{
			Type = type;
			Target = target;
		}

		public NavigationBarHitTestResultType Type { get; private set; }
		public object Target { get; private set; }
	}

	public class NavigationBarGroupEventArgs : EventArgs
	{
		public NavigationBarGroupEventArgs(NavigationBarGroup group)
		{
			Group = group;
		}

		public NavigationBarGroup Group { get; private set; }
	}

	public class GroupedNavigationBarItemEventArgs : EventArgs
	{
		public GroupedNavigationBarItemEventArgs(NavigationBarItem item)
		{
			Item = item;
		}

		public NavigationBarItem Item { get; private set; }
	}

	/// <summary>
	/// A bar of groups under a caption. Each group has a header and a content control; the
	/// behaviour mode says how many groups are open at once and where the headers sit. The bar
	/// paints through its CustomPaintManager, else the theme's navigation-bar paint manager.
	/// </summary>
	public partial class GroupedNavigationBar : Control, ISupportInitialize
	{
		private const int OutlookIconBarHeight = 32;
		private static readonly IGroupedNavigationBarPaintManager _plainPaintManager = new PlainGroupedNavigationBarPaintManager();
		private readonly NavigationBarGroupCollection _groups;
		private readonly VerticalScrollBar _vScrollBar = new VerticalScrollBar();
		private readonly NavigationBarOutlookIconBar _iconBar;
		private readonly CaptionStrip _captionStrip = new CaptionStrip();
		private readonly List<KeyValuePair<NavigationBarGroup, Rectangle>> _headers = new List<KeyValuePair<NavigationBarGroup, Rectangle>>();
		private GroupedNavigationBarBehaviorMode _behaviorMode;
		private GroupedNavigationBarItemDisplayMode _itemDisplayMode;
		private NavigationBarGroup _expandedGroup;
		private NavigationBarItem _selectedItem;
		private bool _minimized;
		private int _restoreWidth;
		private int _visibleOutlookGroupHeadersCount = 4;
		private bool _inLayout;
		private int _initCount;
		private Rectangle _captionBounds, _minimizeBounds, _closeBounds, _splitterBounds, _minimizedBounds;
		private NavigationBarHitTestResult _hovered, _pressed;
		private int _splitterDragY = -1;

		public GroupedNavigationBar()
		{
			_groups = new NavigationBarGroupCollection(this);
			CaptionVisible = true;
			AllowCollapseAllGroups = true;
			OutlookIconBarVisible = true;
			OutlookHeadersSplitterVisible = true;
			_vScrollBar.Visible = false;
			_vScrollBar.SmallChange = 20;
			_vScrollBar.ValueChanged += (sender, e) => RelayOut();
			_iconBar = new NavigationBarOutlookIconBar(this);
			_iconBar.Visible = false;
			Controls.Add(_captionStrip);
			Controls.Add(_vScrollBar);
			Controls.Add(_iconBar);
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public NavigationBarGroupCollection Groups
		{
			get { return _groups; }
		}

		public bool CaptionVisible { get; set; }
		public bool MinimizeButtonVisible { get; set; }
		public bool CloseButtonVisible { get; set; }
		public bool AllowCollapseAllGroups { get; set; }
		public bool OutlookIconBarVisible { get; set; }
		public bool OutlookHeadersSplitterVisible { get; set; }
		public NavigationBarCaptionMinimizeButtonDirection MinimizeButtonDirection { get; set; }
		public GroupedNavigationBarGroupHeaderImageMode GroupHeaderImageMode { get; set; }
		public Font GroupHeaderFont { get; set; }
		public IGroupedNavigationBarPaintManager CustomPaintManager { get; set; }

		/// <summary>The scroll bar of the groups in the Normal and Accordion modes, and of a tall open items container in the Outlook modes.</summary>
		[Browsable(false)]
		public VerticalScrollBar VScrollBar
		{
			get { return _vScrollBar; }
		}

		internal Font HeaderFont
		{
			get { return GroupHeaderFont ?? Font; }
		}

		/// <summary>The custom paint manager, else the current theme's, else a plain one.</summary>
		[Browsable(false)]
		public IGroupedNavigationBarPaintManager PaintManager
		{
			get
			{
				INavigationBarPaintManagerFactory factory = SkinManager.GetPaintManagerFactory<INavigationBarPaintManagerFactory>();
				return CustomPaintManager ?? (factory != null ? factory.GroupedNavigationBarPaintManager : null) ?? _plainPaintManager;
			}
		}

		public GroupedNavigationBarItemDisplayMode ItemDisplayMode
		{
			get { return _itemDisplayMode; }
			set
			{
				_itemDisplayMode = value;
				foreach (NavigationBarGroup group in _groups)
				{
					if (group.ContentControl != null)
						group.ContentControl.PerformLayout();
				}
				PerformLayout();
			}
		}

		private bool IsOutlook
		{
			get { return _behaviorMode == GroupedNavigationBarBehaviorMode.Outlook || _behaviorMode == GroupedNavigationBarBehaviorMode.OutlookExplorerBar; }
		}

		private bool IsSingleExpanded
		{
			get { return _behaviorMode != GroupedNavigationBarBehaviorMode.Normal; }
		}

		public GroupedNavigationBarBehaviorMode BehaviorMode
		{
			get { return _behaviorMode; }
			set
			{
				if (_behaviorMode == value)
					return;
				_behaviorMode = value;
				NormalizeExpansion();
				RelayOut();
				BehaviorModeChanged?.Invoke(this, EventArgs.Empty);
			}
		}

		/// <summary>The open group; in the Normal mode the one opened last.</summary>
		[Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public NavigationBarGroup ExpandedGroup
		{
			get { return _expandedGroup; }
			set
			{
				if (value != null)
					value.Expanded = true;
				else if (_expandedGroup != null)
					_expandedGroup.Expanded = false;
			}
		}

		[Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public NavigationBarItem SelectedItem
		{
			get { return _selectedItem; }
			set
			{
				if (_selectedItem == value)
					return;
				NavigationBarItem old = _selectedItem;
				_selectedItem = value;
				if (old != null)
				{
					old.SetSelected(false);
					ItemSelectionChanged?.Invoke(this, new GroupedNavigationBarItemEventArgs(old));
				}
				if (value != null)
				{
					value.SetSelected(true);
					ItemSelectionChanged?.Invoke(this, new GroupedNavigationBarItemEventArgs(value));
				}
				SelectedItemChanged?.Invoke(this, new PropertyChangedEventArgs<NavigationBarItem>(old, value));
			}
		}

		/// <summary>A minimized bar is a narrow strip with the open group's title.</summary>
		public bool Minimized
		{
			get { return _minimized; }
			set
			{
				if (_minimized == value)
					return;
				_minimized = value;
				if (value)
				{
					_restoreWidth = Width;
					Width = MinimizedWidth;
				}
				else
				{
					Width = _restoreWidth;
				}
				RelayOut();
				MinimizedChanged?.Invoke(this, EventArgs.Empty);
			}
		}

		private int MinimizedWidth
		{
			get { return PaintManager.MeasureCaptionHeight(this) + 6; }
		}

		/// <summary>How many group headers the Outlook modes show as rows; the others go to the icon bar.</summary>
		public int VisibleOutlookGroupHeadersCount
		{
			get { return _visibleOutlookGroupHeadersCount; }
			set
			{
				value = Math.Max(0, value);
				if (_visibleOutlookGroupHeadersCount == value)
					return;
				_visibleOutlookGroupHeadersCount = value;
				RelayOut();
				VisibleOutlookGroupHeadersCountChanged?.Invoke(this, EventArgs.Empty);
			}
		}

		public event EventHandler BehaviorModeChanged;
		public event PropertyChangedEventHandler<NavigationBarGroup> ExpandedGroupChanged;
		public event EventHandler<NavigationBarGroupEventArgs> GroupExpansionChanged;
		public event EventHandler<NavigationBarGroupEventArgs> GroupVisibilityChanged;
		public event EventHandler<GroupedNavigationBarItemEventArgs> ItemClick;
		public event EventHandler MinimizedChanged;
		public event PropertyChangedEventHandler<NavigationBarItem> SelectedItemChanged;
		public event EventHandler<GroupedNavigationBarItemEventArgs> ItemSelectionChanged;
		public event EventHandler VisibleOutlookGroupHeadersCountChanged;

		public void BeginInit()
		{
			_initCount++;
		}

		public void EndInit()
		{
			if (_initCount > 0 && --_initCount == 0)
			{
				NormalizeExpansion();
				RelayOut();
			}
		}

		private void RelayOut()
		{
			PerformLayout();
			Invalidate(true);
		}

		internal void OnGroupAdded(NavigationBarGroup group)
		{
			group.Bar = this;
			if (group.ContentControl != null)
				Controls.Add(group.ContentControl);
			if (group.Expanded && _initCount == 0)
			{
				if (IsSingleExpanded && _expandedGroup != null)
					group.SetExpandedCore(false);
				else
					SetExpandedGroup(group);
			}
			RelayOut();
		}

		internal void OnGroupRemoved(NavigationBarGroup group)
		{
			group.Bar = null;
			if (group.ContentControl != null)
				Controls.Remove(group.ContentControl);
			if (_expandedGroup == group)
				SetExpandedGroup(FirstExpandedGroup(null));
			RelayOut();
		}

		internal void OnGroupContentChanged(NavigationBarGroup group, System.Windows.Forms.Control old)
		{
			if (old != null)
				Controls.Remove(old);
			if (group.ContentControl != null)
				Controls.Add(group.ContentControl);
			RelayOut();
		}

		private NavigationBarGroup FirstExpandedGroup(NavigationBarGroup except)
		{
			foreach (NavigationBarGroup group in _groups)
			{
				if (group != except && group.Expanded && group.Visible)
					return group;
			}
			return null;
		}

		private NavigationBarGroup FirstVisibleGroup()
		{
			foreach (NavigationBarGroup group in _groups)
			{
				if (group.Visible)
					return group;
			}
			return null;
		}

		private void SetExpandedGroup(NavigationBarGroup group)
		{
			if (_expandedGroup == group)
				return;
			NavigationBarGroup old = _expandedGroup;
			_expandedGroup = group;
			if (_initCount == 0)
				ExpandedGroupChanged?.Invoke(this, new PropertyChangedEventArgs<NavigationBarGroup>(old, group));
		}

		private void SetExpanded(NavigationBarGroup group, bool expanded)
		{
			group.SetExpandedCore(expanded);
			if (_initCount == 0)
				GroupExpansionChanged?.Invoke(this, new NavigationBarGroupEventArgs(group));
		}

		/// <summary>Opens or closes a group as the behaviour mode allows.</summary>
		internal void ExpandGroup(NavigationBarGroup group, bool expanded)
		{
			if (!expanded && IsSingleExpanded && (IsOutlook || !AllowCollapseAllGroups) && FirstExpandedGroup(group) == null)
				return;
			SetExpanded(group, expanded);
			if (expanded)
			{
				if (IsSingleExpanded)
				{
					foreach (NavigationBarGroup other in _groups)
					{
						if (other != group && other.Expanded)
							SetExpanded(other, false);
					}
				}
				SetExpandedGroup(group);
			}
			else if (_expandedGroup == group)
			{
				SetExpandedGroup(FirstExpandedGroup(group));
			}
			RelayOut();
		}

		/// <summary>Leaves one group open in the modes that allow one, and opens one where one must be.</summary>
		private void NormalizeExpansion()
		{
			NavigationBarGroup keep = _expandedGroup != null && _expandedGroup.Expanded ? _expandedGroup : FirstExpandedGroup(null);
			if (IsSingleExpanded)
			{
				if (keep == null && (IsOutlook || !AllowCollapseAllGroups))
				{
					keep = FirstVisibleGroup();
					if (keep != null)
						SetExpanded(keep, true);
				}
				foreach (NavigationBarGroup group in _groups)
				{
					if (group != keep && group.Expanded)
						SetExpanded(group, false);
				}
			}
			SetExpandedGroup(keep);
		}

		internal void OnGroupVisibleChanged(NavigationBarGroup group)
		{
			if (!group.Visible && group == _expandedGroup)
			{
				SetExpandedGroup(FirstExpandedGroup(group));
				if (IsOutlook && _expandedGroup == null && FirstVisibleGroup() != null)
					ExpandGroup(FirstVisibleGroup(), true);
			}
			RelayOut();
			GroupVisibilityChanged?.Invoke(this, new NavigationBarGroupEventArgs(group));
		}

		internal void OnItemClick(NavigationBarItem item)
		{
			ItemClick?.Invoke(this, new GroupedNavigationBarItemEventArgs(item));
			SelectedItem = item;
		}

		/// <summary>The height of a group's content at the given width.</summary>
		private static int GetContentHeight(NavigationBarGroup group, int width)
		{
			System.Windows.Forms.Control content = group.ContentControl;
			if (content is NavigationBarGroupItemsContainer || group.ContentSizeMode == NavigationBarGroupContentSizeMode.FixedControlSize)
				return content.GetPreferredSize(new Size(width, 0)).Height;
			return content.Height;
		}

		protected override void OnLayout(LayoutEventArgs levent)
		{
			if (_inLayout)
				return;
			_inLayout = true;
			try
			{
				LayOut();
			}
			finally
			{
				_inLayout = false;
			}
		}

		private void LayOut()
		{
			IGroupedNavigationBarPaintManager paintManager = PaintManager;
			int width = Width;
			_headers.Clear();
			_captionBounds = _minimizeBounds = _closeBounds = _splitterBounds = _minimizedBounds = Rectangle.Empty;
			int top = 0;
			if (CaptionVisible)
			{
				_captionBounds = new Rectangle(0, 0, width, paintManager.MeasureCaptionHeight(this));
				int size = _captionBounds.Height - 6, right = width - 3;
				if (CloseButtonVisible && !_minimized)
				{
					_closeBounds = new Rectangle(right - size, 3, size, size);
					right -= size + 2;
				}
				if (MinimizeButtonVisible)
					_minimizeBounds = new Rectangle(right - size, 3, size, size);
				top = _captionBounds.Bottom;
			}
			List<NavigationBarGroup> visible = new List<NavigationBarGroup>();
			foreach (NavigationBarGroup group in _groups)
			{
				if (group.Visible)
					visible.Add(group);
			}
			HashSet<System.Windows.Forms.Control> shown = new HashSet<System.Windows.Forms.Control>();
			bool scroll = false, iconBar = false;
			if (_minimized)
			{
				_minimizedBounds = Rectangle.FromLTRB(0, top, width, Height);
			}
			else if (IsOutlook)
			{
				int bottom = Height;
				int rows = Math.Min(_visibleOutlookGroupHeadersCount, visible.Count);
				if (OutlookIconBarVisible)
				{
					iconBar = true;
					bottom -= OutlookIconBarHeight;
					_iconBar.SetBounds(0, bottom, width, OutlookIconBarHeight);
					_iconBar.SetGroups(visible.GetRange(rows, visible.Count - rows));
				}
				int rowHeight = Math.Max(OutlookIconBarHeight, paintManager.MeasureGroupHeaderHeight(this));
				for (int i = rows - 1; i >= 0; i--)
				{
					bottom -= rowHeight;
					_headers.Insert(0, new KeyValuePair<NavigationBarGroup, Rectangle>(visible[i], new Rectangle(0, bottom, width, rowHeight)));
				}
				if (OutlookHeadersSplitterVisible)
				{
					int height = paintManager.MeasureOutlookHeadersSplitterHeight(this);
					bottom -= height;
					_splitterBounds = new Rectangle(0, bottom, width, height);
				}
				if (_expandedGroup != null && _expandedGroup.ContentControl != null)
				{
					// An items container taller than the space scrolls its items with the scroll bar.
					NavigationBarGroupItemsContainer items = _expandedGroup.ContentControl as NavigationBarGroupItemsContainer;
					int available = Math.Max(0, bottom - top), total = GetContentHeight(_expandedGroup, width);
					scroll = items != null && total > available;
					SetUpScrollBar(scroll, top, available, total);
					if (items != null)
						items.SetScrollOffset(_vScrollBar.Value);
					_expandedGroup.ContentControl.SetBounds(0, top, scroll ? width - _vScrollBar.Width : width, available);
					shown.Add(_expandedGroup.ContentControl);
				}
			}
			else
			{
				int headerHeight = paintManager.MeasureGroupHeaderHeight(this);
				int available = Math.Max(0, Height - top);
				int total = 0;
				foreach (NavigationBarGroup group in visible)
					total += headerHeight + (group.Expanded && group.ContentControl != null ? GetContentHeight(group, width) : 0);
				scroll = total > available;
				int contentWidth = scroll ? width - _vScrollBar.Width : width;
				SetUpScrollBar(scroll, top, available, total);
				int y = top - _vScrollBar.Value;
				foreach (NavigationBarGroup group in visible)
				{
					_headers.Add(new KeyValuePair<NavigationBarGroup, Rectangle>(group, new Rectangle(0, y, contentWidth, headerHeight)));
					y += headerHeight;
					if (group.Expanded && group.ContentControl != null)
					{
						int height = GetContentHeight(group, contentWidth);
						if (group.ContentControl is NavigationBarGroupItemsContainer)
							((NavigationBarGroupItemsContainer)group.ContentControl).SetScrollOffset(0);
						group.ContentControl.SetBounds(0, y, contentWidth, height);
						shown.Add(group.ContentControl);
						y += height;
					}
				}
			}
			_captionStrip.Bounds = _captionBounds;
			_captionStrip.Visible = CaptionVisible;
			_vScrollBar.Visible = scroll;
			_iconBar.Visible = iconBar;
			foreach (NavigationBarGroup group in _groups)
			{
				if (group.ContentControl != null)
					group.ContentControl.Visible = shown.Contains(group.ContentControl);
			}
		}

		/// <summary>Shows the scroll bar beside the space from <paramref name="top"/> when <paramref name="scroll"/>, else scrolls back to the start.</summary>
		private void SetUpScrollBar(bool scroll, int top, int available, int total)
		{
			if (scroll)
			{
				_vScrollBar.SetBounds(Width - _vScrollBar.Width, top, _vScrollBar.Width, available);
				_vScrollBar.Maximum = total - 1;
				_vScrollBar.LargeChange = Math.Max(1, available);
			}
			else
			{
				_vScrollBar.Value = 0;
			}
		}

		/// <summary>What lies at a point of the bar: a caption button, a group header, an item, ...; null for nothing.</summary>
		public NavigationBarHitTestResult HitTest(Point point)
		{
			if (_minimizeBounds.Contains(point))
				return new NavigationBarHitTestResult(NavigationBarHitTestResultType.MinimizeButton, this);
			if (_closeBounds.Contains(point))
				return new NavigationBarHitTestResult(NavigationBarHitTestResultType.CloseButton, this);
			if (_captionBounds.Contains(point))
				return new NavigationBarHitTestResult(NavigationBarHitTestResultType.Caption, this);
			if (_minimizedBounds.Contains(point))
				return new NavigationBarHitTestResult(NavigationBarHitTestResultType.MinimizedContent, this);
			if (_splitterBounds.Contains(point))
				return new NavigationBarHitTestResult(NavigationBarHitTestResultType.OutlookHeadersSplitter, this);
			foreach (KeyValuePair<NavigationBarGroup, Rectangle> header in _headers)
			{
				if (header.Value.Contains(point))
					return new NavigationBarHitTestResult(NavigationBarHitTestResultType.GroupHeader, header.Key);
			}
			System.Windows.Forms.Control parent = this;
			Point p = point;
			for (bool found = true; found;)
			{
				found = false;
				foreach (System.Windows.Forms.Control child in parent.Controls)
				{
					if (!child.Visible || !child.Bounds.Contains(p))
						continue;
					p.Offset(-child.Left, -child.Top);
					if (child is NavigationBarItem)
						return new NavigationBarHitTestResult(NavigationBarHitTestResultType.Item, child);
					if (child == _iconBar)
					{
						NavigationBarGroup group = _iconBar.GroupAt(p);
						return group == null ? null : new NavigationBarHitTestResult(NavigationBarHitTestResultType.GroupHeader, group);
					}
					parent = child;
					found = true;
					break;
				}
			}
			return parent == this ? null : new NavigationBarHitTestResult(NavigationBarHitTestResultType.Content, parent);
		}

		private static bool SameHit(NavigationBarHitTestResult a, NavigationBarHitTestResult b)
		{
			return a != null && b != null && a.Type == b.Type && a.Target == b.Target;
		}

		protected override void OnMouseMove(MouseEventArgs e)
		{
			base.OnMouseMove(e);
			if (_splitterDragY >= 0)
			{
				int rowHeight = Math.Max(OutlookIconBarHeight, PaintManager.MeasureGroupHeaderHeight(this));
				int rows = (_splitterDragY - e.Y) / rowHeight;
				if (rows != 0)
				{
					int count = 0;
					foreach (NavigationBarGroup group in _groups)
						count += group.Visible ? 1 : 0;
					int old = _visibleOutlookGroupHeadersCount;
					VisibleOutlookGroupHeadersCount = Math.Max(0, Math.Min(count, Math.Min(old, count) + rows));
					if (_visibleOutlookGroupHeadersCount != old)
						_splitterDragY -= rows * rowHeight;
				}
				return;
			}
			NavigationBarHitTestResult hovered = HitTest(e.Location);
			if (!SameHit(hovered, _hovered))
			{
				_hovered = hovered;
				Cursor = hovered != null && hovered.Type == NavigationBarHitTestResultType.OutlookHeadersSplitter ? Cursors.SizeNS : Cursors.Default;
				Invalidate();
			}
		}

		protected override void OnMouseLeave(EventArgs e)
		{
			base.OnMouseLeave(e);
			_hovered = null;
			Invalidate();
		}

		protected override void OnMouseDown(MouseEventArgs e)
		{
			base.OnMouseDown(e);
			if (e.Button != MouseButtons.Left)
				return;
			_pressed = HitTest(e.Location);
			if (_pressed != null && _pressed.Type == NavigationBarHitTestResultType.OutlookHeadersSplitter)
				_splitterDragY = e.Y;
		}

		protected override void OnMouseUp(MouseEventArgs e)
		{
			base.OnMouseUp(e);
			_splitterDragY = -1;
			NavigationBarHitTestResult pressed = _pressed;
			_pressed = null;
			if (e.Button != MouseButtons.Left || !SameHit(pressed, HitTest(e.Location)))
				return;
			if (pressed.Type == NavigationBarHitTestResultType.MinimizeButton)
				Minimized = !Minimized;
			else if (pressed.Type == NavigationBarHitTestResultType.CloseButton)
				Visible = false;
			else if (pressed.Type == NavigationBarHitTestResultType.GroupHeader)
			{
				NavigationBarGroup group = (NavigationBarGroup)pressed.Target;
				ExpandGroup(group, IsOutlook || !group.Expanded);
			}
		}

		protected override void PaintBackground(PaintEventArgs e)
		{
			PaintParentBackground(e);
			PaintManager.PaintBackground(this, e.Graphics, ClientRectangle);
		}

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			IGroupedNavigationBarPaintManager paintManager = PaintManager;
			NavigationBarHitTestResultType hovered = _hovered == null ? NavigationBarHitTestResultType.None : _hovered.Type;
			if (!_captionBounds.IsEmpty)
				paintManager.PaintCaption(this, e.Graphics, _captionBounds, _minimizeBounds, _closeBounds, hovered);
			if (!_minimizedBounds.IsEmpty)
				paintManager.PaintMinimized(this, e.Graphics, _minimizedBounds, _expandedGroup != null ? _expandedGroup.Title : Text, hovered == NavigationBarHitTestResultType.MinimizedContent);
			if (!_splitterBounds.IsEmpty)
				paintManager.PaintOutlookHeadersSplitter(this, e.Graphics, _splitterBounds);
			// A header scrolled up goes under the caption, which the caption strip shows from this painting.
			e.Graphics.ExcludeClip(_captionBounds);
			foreach (KeyValuePair<NavigationBarGroup, Rectangle> header in _headers)
				paintManager.PaintGroupHeader(this, e.Graphics, header.Key, header.Value, hovered == NavigationBarHitTestResultType.GroupHeader && _hovered.Target == header.Key, IsOutlook);
		}

		protected override void OnThemeChanged()
		{
			base.OnThemeChanged();
			PerformLayout();
		}

		protected override void OnTextChanged(EventArgs e)
		{
			base.OnTextChanged(e);
			Invalidate();
		}

		protected override void OnInvalidated(InvalidateEventArgs e)
		{
			base.OnInvalidated(e);
			_captionStrip.Invalidate();
		}

		/// <summary>The caption's own window above the groups' contents, so that a content scrolled up goes
		/// under the caption. It shows what the bar paints there and hands the mouse to the bar.</summary>
		private class CaptionStrip : Control
		{
			private GroupedNavigationBar Bar
			{
				get { return (GroupedNavigationBar)Parent; }
			}

			protected override void PaintBackground(PaintEventArgs e)
			{
				PaintParentBackground(e);
			}

			protected override void OnMouseMove(MouseEventArgs e)
			{
				Bar.OnMouseMove(e);
			}

			protected override void OnMouseLeave(EventArgs e)
			{
				Bar.OnMouseLeave(e);
			}

			protected override void OnMouseDown(MouseEventArgs e)
			{
				Bar.OnMouseDown(e);
			}

			protected override void OnMouseUp(MouseEventArgs e)
			{
				Bar.OnMouseUp(e);
			}
		}
	}

	/// <summary>The groups of a bar; adding one hosts its content in the bar.</summary>
	public class NavigationBarGroupCollection : ListWithEvents<NavigationBarGroup>
	{
		private readonly GroupedNavigationBar _owner;

		internal NavigationBarGroupCollection(GroupedNavigationBar owner)
		{
			_owner = owner;
		}

		protected override void InsertItem(int index, NavigationBarGroup item)
		{
			base.InsertItem(index, item);
			_owner.OnGroupAdded(item);
		}

		protected override void RemoveItem(int index)
		{
			NavigationBarGroup group = this[index];
			base.RemoveItem(index);
			_owner.OnGroupRemoved(group);
		}

		protected override void ClearItems()
		{
			while (Count > 0)
				RemoveItem(Count - 1);
		}
	}

	/// <summary>A group of a navigation bar: a header with title and images, and a content control.</summary>
	public partial class NavigationBarGroup : Component
	{
		private System.Windows.Forms.Control _contentControl;
		private bool _expanded = true;
		private bool _visible = true;

		public string Title { get; set; }
		public string ToolTip { get; set; }
		public Image LargeImage { get; set; }
		public Image SmallImage { get; set; }
		public object Tag { get; set; }
		public NavigationBarGroupContentSizeMode ContentSizeMode { get; set; }

		internal GroupedNavigationBar Bar { get; set; }

		public System.Windows.Forms.Control ContentControl
		{
			get { return _contentControl; }
			set
			{
				System.Windows.Forms.Control old = _contentControl;
				_contentControl = value;
				if (Bar != null && old != value)
					Bar.OnGroupContentChanged(this, old);
			}
		}

		public bool Expanded
		{
			get { return _expanded; }
			set
			{
				if (_expanded == value)
					return;
				if (Bar != null)
					Bar.ExpandGroup(this, value);
				else
					_expanded = value;
			}
		}

		internal void SetExpandedCore(bool expanded)
		{
			_expanded = expanded;
		}

		public bool Visible
		{
			get { return _visible; }
			set
			{
				if (_visible == value)
					return;
				_visible = value;
				if (Bar != null)
					Bar.OnGroupVisibleChanged(this);
			}
		}

		public override string ToString()
		{
			return Title ?? base.ToString();
		}
	}

	/// <summary>The items of a container, kept as its child controls.</summary>
	public class NavigationBarItemCollection : IEnumerable<NavigationBarItem>
	{
		private readonly NavigationBarGroupItemsContainer _owner;

		internal NavigationBarItemCollection(NavigationBarGroupItemsContainer owner)
		{
			_owner = owner;
		}

		public int Count
		{
			get { return _owner.Controls.Count; }
		}

		public NavigationBarItem this[int index]
		{
			get { return (NavigationBarItem)_owner.Controls[index]; }
		}

		public void Add(NavigationBarItem item)
		{
			_owner.Controls.Add(item);
		}

		public void AddRange(NavigationBarItem[] items)
		{
			foreach (NavigationBarItem item in items)
				Add(item);
		}

		public IEnumerator<NavigationBarItem> GetEnumerator()
		{
			foreach (System.Windows.Forms.Control item in _owner.Controls)
				yield return (NavigationBarItem)item;
		}

		System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator()
		{
			return GetEnumerator();
		}
	}

	/// <summary>The content of a group that lists items one under another.</summary>
	public partial class NavigationBarGroupItemsContainer : Control, ISupportInitialize
	{
		private static readonly INavigationBarGroupItemsContainerPaintManager _plainPaintManager = new PlainNavigationBarGroupItemsContainerPaintManager();
		private readonly NavigationBarItemCollection _items;
		private GroupedNavigationBarItemDisplayMode _itemDisplayMode;
		private int _scrollOffset;

		public NavigationBarGroupItemsContainer()
		{
			_items = new NavigationBarItemCollection(this);
			UseParentActionMode = true;
			UseParentAppearanceSettings = true;
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public NavigationBarItemCollection Items
		{
			get { return _items; }
		}

		public GroupedNavigationBarItemActionMode ItemActionMode { get; set; }
		public bool UseParentActionMode { get; set; }
		public bool UseParentAppearanceSettings { get; set; }
		public Font ItemsFont { get; set; }
		public INavigationBarGroupItemsContainerPaintManager CustomPaintManager { get; set; }

		public GroupedNavigationBarItemDisplayMode ItemDisplayMode
		{
			get { return _itemDisplayMode; }
			set
			{
				_itemDisplayMode = value;
				PerformLayout();
			}
		}

		internal GroupedNavigationBar Bar
		{
			get
			{
				System.Windows.Forms.Control c = Parent;
				while (c != null && !(c is GroupedNavigationBar))
					c = c.Parent;
				return (GroupedNavigationBar)c;
			}
		}

		/// <summary>The display mode the items take: the bar's, unless the container has its own settings.</summary>
		internal GroupedNavigationBarItemDisplayMode EffectiveItemDisplayMode
		{
			get { return UseParentAppearanceSettings && Bar != null ? Bar.ItemDisplayMode : _itemDisplayMode; }
		}

		internal Font EffectiveItemsFont
		{
			get { return ItemsFont ?? Font; }
		}

		[Browsable(false)]
		public INavigationBarGroupItemsContainerPaintManager PaintManager
		{
			get
			{
				INavigationBarPaintManagerFactory factory = SkinManager.GetPaintManagerFactory<INavigationBarPaintManagerFactory>();
				return CustomPaintManager ?? (factory != null ? factory.NavigationBarGroupItemsContainerPaintManager : null) ?? _plainPaintManager;
			}
		}

		public void BeginInit()
		{
			SuspendLayout();
		}

		public void EndInit()
		{
			ResumeLayout(true);
		}

		/// <summary>Moves the items up by the bar's scroll bar value.</summary>
		internal void SetScrollOffset(int offset)
		{
			_scrollOffset = offset;
			PerformLayout();
		}

		protected override void OnLayout(LayoutEventArgs levent)
		{
			base.OnLayout(levent);
			int y = -_scrollOffset;
			foreach (NavigationBarItem item in _items)
			{
				int height = item.MeasureHeight();
				item.SetBounds(0, y, Width, height);
				y += height;
			}
		}

		public override Size GetPreferredSize(Size proposedSize)
		{
			int height = 0;
			foreach (NavigationBarItem item in _items)
				height += item.MeasureHeight();
			return new Size(proposedSize.Width, height);
		}

		protected override void OnControlAdded(ControlEventArgs e)
		{
			base.OnControlAdded(e);
			if (Parent != null)
				Parent.PerformLayout();
		}

		protected override void PaintBackground(PaintEventArgs e)
		{
			PaintParentBackground(e);
			PaintManager.PaintBackground(this, e.Graphics);
		}
	}

	/// <summary>An item of a container: a click selects it in the bar.</summary>
	public partial class NavigationBarItem : Control
	{
		private bool _selected;

		public NavigationBarItem()
		{
		}

		public NavigationBarItem(string text, Image smallImage, Image largeImage)
		{
			Text = text;
			if (smallImage != null)
				SmallImages.SetImage("Normal", smallImage);
			if (largeImage != null)
				LargeImages.SetImage("Normal", largeImage);
		}

		[Browsable(false)]
		public bool Hovered { get; private set; }

		private NavigationBarGroupItemsContainer Container
		{
			get { return Parent as NavigationBarGroupItemsContainer; }
		}

		public bool Selected
		{
			get { return _selected; }
			set
			{
				GroupedNavigationBar bar = Container != null ? Container.Bar : null;
				if (bar == null)
					SetSelected(value);
				else if (value)
					bar.SelectedItem = this;
				else if (bar.SelectedItem == this)
					bar.SelectedItem = null;
			}
		}

		internal void SetSelected(bool selected)
		{
			_selected = selected;
			Invalidate();
		}

		private GroupedNavigationBarItemDisplayMode DisplayMode
		{
			get { return Container != null ? Container.EffectiveItemDisplayMode : GroupedNavigationBarItemDisplayMode.Small; }
		}

		private Font ItemFont
		{
			get { return Container != null ? Container.EffectiveItemsFont : Font; }
		}

		internal int MeasureHeight()
		{
			int text = ItemFont.Height + 6;
			switch (DisplayMode)
			{
				case GroupedNavigationBarItemDisplayMode.Large:
					return LargeImages.GetImage("Normal") != null ? 38 : Math.Max(19, text);
				case GroupedNavigationBarItemDisplayMode.LargeImageOnly:
					return 70;
				default:
					return Math.Max(22, text);
			}
		}

		/// <summary>Paints the image and text as the display mode says, the text in the given colour.</summary>
		internal void PaintImageAndText(Graphics g, Color color)
		{
			GroupedNavigationBarItemDisplayMode mode = DisplayMode;
			bool large = mode == GroupedNavigationBarItemDisplayMode.Large || mode == GroupedNavigationBarItemDisplayMode.LargeImageOnly;
			Image image = large ? LargeImages.GetImage("Normal") ?? SmallImages.GetImage("Normal") : SmallImages.GetImage("Normal");
			Rectangle r = Rectangle.FromLTRB(4, 0, Width - 4, Height);
			if (mode == GroupedNavigationBarItemDisplayMode.LargeImageOnly)
			{
				if (image != null)
					g.DrawImage(image, new Rectangle((Width - 64) / 2, (Height - 64) / 2, 64, 64));
				return;
			}
			if (image != null)
			{
				int size = large ? 32 : 16;
				g.DrawImage(image, new Rectangle(r.Left, (Height - size) / 2, size, size));
				r = Rectangle.FromLTRB(r.Left + size + 4, r.Top, r.Right, r.Bottom);
			}
			TextRenderer.DrawText(g, Text, ItemFont, r, color, TextFormatFlags.VerticalCenter | TextFormatFlags.Left | TextFormatFlags.EndEllipsis);
		}

		protected override void OnMouseEnter(EventArgs e)
		{
			base.OnMouseEnter(e);
			Hovered = true;
			Invalidate();
		}

		protected override void OnMouseLeave(EventArgs e)
		{
			base.OnMouseLeave(e);
			Hovered = false;
			Invalidate();
		}

		protected override void OnClick(EventArgs e)
		{
			base.OnClick(e);
			GroupedNavigationBar bar = Container != null ? Container.Bar : null;
			if (bar != null && Enabled)
				bar.OnItemClick(this);
		}

		protected override void OnTextChanged(EventArgs e)
		{
			base.OnTextChanged(e);
			Invalidate();
		}

		protected override void PaintBackground(PaintEventArgs e)
		{
			PaintParentBackground(e);
		}

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			if (Container != null)
				Container.PaintManager.PaintItem(this, e.Graphics);
		}
	}

	/// <summary>The strip at the bottom of an Outlook-mode bar: the icons of the groups without a header row,
	/// and a drop-down that shows or hides groups and header rows.</summary>
	public partial class NavigationBarOutlookIconBar : Control
	{
		private readonly GroupedNavigationBar _bar;
		private readonly NavigationBarOutlookIconBarDropDown _dropDown;
		private readonly List<IconButton> _buttons = new List<IconButton>();

		internal NavigationBarOutlookIconBar(GroupedNavigationBar bar)
		{
			_bar = bar;
			_dropDown = new NavigationBarOutlookIconBarDropDown(bar);
			Controls.Add(_dropDown);
		}

		internal class IconButton
		{
			internal IconButton(NavigationBarGroup group, Rectangle bounds)
			{
				Group = group;
				Bounds = bounds;
			}

			public NavigationBarGroup Group { get; private set; }
			public Rectangle Bounds { get; private set; }
		}

		internal IList<IconButton> Buttons
		{
			get { return _buttons; }
		}

		internal IconButton HoveredButton { get; private set; }

		public bool UseLargeGroupHeaderImage
		{
			get { return false; }
		}

		internal void SetGroups(List<NavigationBarGroup> groups)
		{
			_buttons.Clear();
			int size = OutlookIconBarButtonSize;
			for (int i = 0; i < groups.Count; i++)
				_buttons.Add(new IconButton(groups[i], new Rectangle(2 + i * size, (Height - size) / 2, size, size)));
			_dropDown.SetBounds(Width - 22, 2, 20, Height - 4);
			Invalidate();
		}

		private int OutlookIconBarButtonSize
		{
			get { return Math.Max(8, Height - 4); }
		}

		internal NavigationBarGroup GroupAt(Point point)
		{
			IconButton button = _buttons.Find(b => b.Bounds.Contains(point));
			return button != null ? button.Group : null;
		}

		protected override void OnMouseMove(MouseEventArgs e)
		{
			base.OnMouseMove(e);
			IconButton hovered = _buttons.Find(b => b.Bounds.Contains(e.Location));
			if (hovered != HoveredButton)
			{
				HoveredButton = hovered;
				Invalidate();
			}
		}

		protected override void OnMouseLeave(EventArgs e)
		{
			base.OnMouseLeave(e);
			HoveredButton = null;
			Invalidate();
		}

		protected override void OnMouseClick(MouseEventArgs e)
		{
			base.OnMouseClick(e);
			NavigationBarGroup group = GroupAt(e.Location);
			if (group != null && e.Button == MouseButtons.Left)
				group.Expanded = true;
		}

		protected override void PaintBackground(PaintEventArgs e)
		{
			PaintParentBackground(e);
			_bar.PaintManager.PaintOutlookIconBar(this, e.Graphics);
		}
	}

	/// <summary>The drop-down of the Outlook icon bar: more or fewer header rows, and which groups show.</summary>
	public partial class NavigationBarOutlookIconBarDropDown : DropDown
	{
		private readonly GroupedNavigationBar _bar;

		internal NavigationBarOutlookIconBarDropDown(GroupedNavigationBar bar)
		{
			_bar = bar;
			Popup = new PopupMenu();
		}

		protected override void OnClick(EventArgs e)
		{
			if (!Popup.IsShown)
				FillMenu();
			base.OnClick(e);
		}

		private void FillMenu()
		{
			PopupMenu menu = (PopupMenu)Popup;
			while (menu.Items.Count > 0)
				menu.Items[0].Dispose();
			Button more = new Button { Text = "Show More Buttons" };
			more.Click += (sender, e) => _bar.VisibleOutlookGroupHeadersCount++;
			Button fewer = new Button { Text = "Show Fewer Buttons" };
			fewer.Click += (sender, e) => _bar.VisibleOutlookGroupHeadersCount--;
			menu.Items.Add(more);
			menu.Items.Add(fewer);
			foreach (NavigationBarGroup group in _bar.Groups)
			{
				NavigationBarGroup shown = group;
				ToggleButton button = new ToggleButton { Text = group.Title, Pressed = group.Visible };
				button.PressedChanged += (sender, e) => shown.Visible = button.Pressed;
				menu.Items.Add(button);
			}
		}

		protected override void PaintBackground(PaintEventArgs e)
		{
			PaintParentBackground(e);
			_bar.PaintManager.PaintOutlookIconBarDropDown(this, e.Graphics);
		}
	}

	/// <summary>A bar of buttons one under another, such as the pages of a dialog.</summary>
	public partial class NavigationBar : Control
	{
		public bool UseTabToNavigate { get; set; }
		public bool WrapNavigation { get; set; }

		protected override void OnLayout(LayoutEventArgs levent)
		{
			base.OnLayout(levent);
			int y = Padding.Top + 2;
			foreach (System.Windows.Forms.Control control in Controls)
			{
				if (IsHidden(control))
					continue;
				int height = control is Separator ? 6 : control.Height > 0 ? control.Height : 24;
				control.SetBounds(Padding.Left + 2, y, Width - Padding.Horizontal - 4, height);
				y += height + 1;
			}
		}

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			using (Pen pen = new Pen(Palette.Border))
				e.Graphics.DrawLine(pen, Width - 1, 0, Width - 1, Height);
		}
	}
}
