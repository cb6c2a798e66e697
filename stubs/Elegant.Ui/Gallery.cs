// Stand-in for the Elegant.Ui library (not in the repository): galleries, their items, item
// categories, category filters and the popup that shows all items.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	/// <summary>A list that tells when it changes.</summary>
	public class ListWithEvents<T> : Collection<T>
	{
		public event EventHandler Changed;

		public void AddRange(T[] items)
		{
			foreach (T item in items)
				Add(item);
		}

		/// <summary>Adds items given as objects, as designer code writes them.</summary>
		public void AddRange(object[] items)
		{
			foreach (object item in items)
				Add((T)item);
		}

		protected override void InsertItem(int index, T item)
		{
			base.InsertItem(index, item);
			Changed?.Invoke(this, EventArgs.Empty);
		}

		protected override void RemoveItem(int index)
		{
			base.RemoveItem(index);
			Changed?.Invoke(this, EventArgs.Empty);
		}

		protected override void SetItem(int index, T item)
		{
			base.SetItem(index, item);
			Changed?.Invoke(this, EventArgs.Empty);
		}

		protected override void ClearItems()
		{
			base.ClearItems();
			Changed?.Invoke(this, EventArgs.Empty);
		}
	}

	public enum GalleryInteractionMode
	{
		SelectSingleItem,
		SelectionPersistent,
		Hover,
		KeyboardAndMouse,
		PopupMode1,
	}

	public enum GalleryPopupResizeMode
	{
		FixedSize,
		Vertically,
		WidthOnly,
		Both,
		VerticalAndHorizontal,
	}

	public enum GalleryItemHeightMeasurementMode
	{
		AllItems,
		AllItemCategories,
		SingleColumn,
		FirstContainerFromTopLeftCorner,
		MaximumImageHeightAndText,
		ExplicitWithText,
		ExplicitWithoutText,
		NoContent,
	}

	public enum GalleryItemDrawMode
	{
		Normal,
		Image,
		SizeByItems,
	}

	public class GalleryItem
	{
		public GalleryItem(Image image, string text, string categoryName)
			: this(image, null, text, categoryName)
		{
		}

		public GalleryItem(Image image, object tag, string text, string categoryName)
		{
			Image = image;
			Tag = tag;
			Text = text;
			CategoryName = categoryName;
		}

		public Image Image { get; set; }
		public object Tag { get; set; }
		public string Text { get; set; }
		public string CategoryName { get; set; }

		public override string ToString()
		{
			return Text ?? "";
		}
	}

	public class GalleryItemCategory
	{
		public GalleryItemCategory(string name, string text)
		{
			Name = name;
			Text = text;
		}

		public GalleryItemCategory(string name, string text, bool hidden, bool showHeader)
			: this(name, text)
		{
		}

		public GalleryItemCategory(string name, string text, bool hidden, bool showHeader, Image image)
			: this(name, text)
		{
		}

		public GalleryItemCategory(string name, string text, bool hidden, bool showHeader, Image image, object tag)
			: this(name, text)
		{
		}

		public string Name { get; set; }
		public string Text { get; set; }
	}

	/// <summary>A named choice of the categories whose items the gallery's popup shows.</summary>
	public class GalleryItemCategoryFilter
	{
		public GalleryItemCategoryFilter(string text, string[] categoryNames)
		{
			Text = text;
			CategoryNames = categoryNames;
		}

		public string Text { get; set; }
		public string[] CategoryNames { get; set; }

		public override string ToString()
		{
			return Text;
		}
	}

	public class GalleryItemClickEventArgs : EventArgs
	{
		public GalleryItemClickEventArgs(GalleryItem item)
		{
			Item = item;
		}

		public GalleryItem Item { get; private set; }
	}

	public class GalleryHoveredItemChangedEventArgs : EventArgs
	{
		public GalleryHoveredItemChangedEventArgs(GalleryItem oldValue, GalleryItem newValue)
		{
			OldValue = oldValue;
			NewValue = newValue;
		}

		public GalleryItem OldValue { get; private set; }
		public GalleryItem NewValue { get; private set; }
	}

	public class GalleryDrawItemEventArgs : EventArgs
	{
		public GalleryDrawItemEventArgs(Graphics graphics, GalleryItem item, Rectangle bounds, Rectangle contentBounds)
		{
			Graphics = graphics;
			Item = item;
			Bounds = bounds;
			ContentBounds = contentBounds;
		}

		public Graphics Graphics { get; private set; }
		public GalleryItem Item { get; private set; }
		public Rectangle Bounds { get; private set; }
		public Rectangle ContentBounds { get; private set; }
	}

	/// <summary>
	/// A grid of items. In the ribbon it shows the items that fit in one row and a button that
	/// opens its popup with all the items by category; in its drop-down form it is a button that
	/// opens the popup. Clicking an item selects it and executes the bound command with the item
	/// as data.
	/// </summary>
	[ToolboxItem(true)]
	public partial class Gallery : Control, ISupportInitialize
	{
		private const int ArrowWidth = 14;
		private readonly ListWithEvents<object> _items = new ListWithEvents<object>();
		private readonly ToolTip _toolTip = new ToolTip();
		private readonly ListWithEvents<GalleryItemCategory> _itemCategories = new ListWithEvents<GalleryItemCategory>();
		private readonly ListWithEvents<GalleryItemCategoryFilter> _itemCategoryFilters = new ListWithEvents<GalleryItemCategoryFilter>();
		private readonly GalleryPopup _popup;
		private GalleryItem _selectedItem;

		public Gallery()
		{
			_popup = new GalleryPopup(this);
			ItemWidth = 40;
			ItemHeight = 40;
			_items.Changed += (sender, e) => Invalidate();
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public ListWithEvents<object> Items
		{
			get { return _items; }
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public ListWithEvents<GalleryItemCategory> ItemCategories
		{
			get { return _itemCategories; }
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public ListWithEvents<GalleryItemCategoryFilter> ItemCategoryFilters
		{
			get { return _itemCategoryFilters; }
		}

		/// <summary>The popup that shows all items, with menu items of its own below them.</summary>
		public GalleryPopup Popup
		{
			get { return _popup; }
		}

		public int ItemWidth { get; set; }
		public int ItemHeight { get; set; }
		public Padding ItemContentPadding { get; set; }
		public Color ItemContentBackgroundColor { get; set; }
		public int MinimumItemsInRowCount { get; set; }
		public int MaximumItemsInRowCount { get; set; }
		public int PopupMinimumItemsInRowCount { get; set; }
		public GalleryPopupResizeMode PopupResizeMode { get; set; }
		public GalleryInteractionMode InteractionMode { get; set; }
		public GalleryItemDrawMode ItemDrawMode { get; set; }
		public bool ItemCategoryFilterEnabled { get; set; }
		public string ItemCategoryNamePropertyName { get; set; }
		public GalleryItemCategoryFilter SelectedItemCategoryFilter { get; set; }
		public Size AutoScrollMinSize { get; set; }
		/// <summary>The property of an item whose value is the item's tooltip.</summary>
		public string ItemTooltipTextPropertyName { get; set; }
		private GalleryItem _hoveredItem;

		/// <summary>The item under the mouse, in the gallery or its popup.</summary>
		public GalleryItem HoveredItem
		{
			get { return _hoveredItem; }
		}

		public event EventHandler<GalleryHoveredItemChangedEventArgs> HoveredItemChanged;

		protected virtual void OnHoveredItemChanged(GalleryHoveredItemChangedEventArgs e)
		{
			HoveredItemChanged?.Invoke(this, e);
		}

		/// <summary>Sets the item under the mouse of <paramref name="host"/> (the gallery or its popup) and shows its tooltip.</summary>
		internal void SetHoveredItem(GalleryItem item, System.Windows.Forms.Control host)
		{
			if (_hoveredItem == item)
				return;
			GalleryItem old = _hoveredItem;
			_hoveredItem = item;
			host.Invalidate();
			System.Reflection.PropertyInfo property = item == null || string.IsNullOrEmpty(ItemTooltipTextPropertyName) ? null : item.GetType().GetProperty(ItemTooltipTextPropertyName);
			_toolTip.SetToolTip(host, property == null ? null : property.GetValue(item, null) as string);
			OnHoveredItemChanged(new GalleryHoveredItemChangedEventArgs(old, item));
		}

		/// <summary>Draws an item's content; the gallery's own drawing is PaintItem's image and text.</summary>
		protected virtual void OnDrawItem(GalleryDrawItemEventArgs e)
		{
			PaintItemContent(e.Graphics, e.Item, e.ContentBounds);
		}

		protected override void OnMouseMove(MouseEventArgs e)
		{
			base.OnMouseMove(e);
			GalleryItem hovered = null;
			for (int i = 0; !IsDropDown && i < Math.Min(ItemsInRow, _items.Count); i++)
			{
				if (GetItemBounds(i).Contains(e.Location))
					hovered = (GalleryItem)_items[i];
			}
			SetHoveredItem(hovered, this);
		}

		protected override void OnMouseLeave(EventArgs e)
		{
			base.OnMouseLeave(e);
			SetHoveredItem(null, this);
		}

		public GalleryItem SelectedItem
		{
			get { return _selectedItem; }
			set
			{
				if (_selectedItem == value)
					return;
				_selectedItem = value;
				Invalidate();
				SelectedItemChanged?.Invoke(this, EventArgs.Empty);
			}
		}

		public event EventHandler SelectedItemChanged;
		public event EventHandler<GalleryItemClickEventArgs> ItemClick;

		/// <summary>Whether the gallery shows as a drop-down button instead of a row of items.</summary>
		public bool IsDropDown
		{
			get
			{
				string level = InformativenessFixedLevel ?? InformativenessMaximumLevel;
				return level != null && level.IndexOf(":DropDown", StringComparison.Ordinal) >= 0;
			}
		}

		/// <summary>The items the popup shows: those of the selected category filter, if any.</summary>
		public List<GalleryItem> GetFilteredItems()
		{
			List<GalleryItem> items = new List<GalleryItem>();
			foreach (GalleryItem item in _items)
			{
				if (SelectedItemCategoryFilter == null || Array.IndexOf(SelectedItemCategoryFilter.CategoryNames, item.CategoryName) >= 0)
					items.Add(item);
			}
			return items;
		}

		private int ItemsInRow
		{
			get
			{
				int count = Math.Max(1, (Width - ArrowWidth - 4) / Math.Max(1, ItemWidth));
				return MaximumItemsInRowCount > 0 ? Math.Min(count, MaximumItemsInRowCount) : count;
			}
		}

		private Rectangle GetItemBounds(int index)
		{
			return new Rectangle(2 + index * ItemWidth, 2, ItemWidth, Math.Min(ItemHeight, Height - 4));
		}

		/// <summary>Chooses an item as a user's click does.</summary>
		public void ClickItem(GalleryItem item)
		{
			if (InteractionMode != GalleryInteractionMode.Hover)
				SelectedItem = item;
			OnItemClick(new GalleryItemClickEventArgs(item));
			if (Command != null)
			{
				SetCommandData(item);
				ExecuteCommand();
			}
		}

		protected virtual void OnItemClick(GalleryItemClickEventArgs e)
		{
			ItemClick?.Invoke(this, e);
		}

		/// <summary>Opens the popup below the gallery, or closes it when it is open.</summary>
		public void TogglePopup()
		{
			if (_popup.IsShown)
				_popup.Hide();
			else
				_popup.Show(this, PointToScreen(new Point(0, IsDropDown ? Height : 0)));
		}

		protected override void OnMouseClick(MouseEventArgs e)
		{
			base.OnMouseClick(e);
			if (e.Button != MouseButtons.Left)
				return;
			if (IsDropDown || e.X >= Width - ArrowWidth)
			{
				TogglePopup();
				return;
			}
			for (int i = 0; i < Math.Min(ItemsInRow, _items.Count); i++)
			{
				if (GetItemBounds(i).Contains(e.Location))
				{
					ClickItem((GalleryItem)_items[i]);
					return;
				}
			}
		}

		/// <summary>Paints an item: its background when selected, its image and its text.</summary>
		internal void PaintItem(Graphics g, GalleryItem item, Rectangle bounds)
		{
			if (item == _selectedItem || item == _hoveredItem)
			{
				using (Brush brush = new SolidBrush(item == _hoveredItem ? Palette.Hover : Palette.Pressed))
					g.FillRectangle(brush, bounds);
			}
			Rectangle content = new Rectangle(bounds.Left + ItemContentPadding.Left, bounds.Top + ItemContentPadding.Top, bounds.Width - ItemContentPadding.Horizontal, bounds.Height - ItemContentPadding.Vertical);
			OnDrawItem(new GalleryDrawItemEventArgs(g, item, bounds, Rectangle.Inflate(content, -2, -2)));
		}

		private void PaintItemContent(Graphics g, GalleryItem item, Rectangle content)
		{
			Rectangle textBounds = content;
			if (item.Image != null)
			{
				Size size = new Size(Math.Min(item.Image.Width, content.Width), Math.Min(item.Image.Height, content.Height));
				g.DrawImage(item.Image, new Rectangle(content.Left + (content.Width - size.Width) / 2, content.Top, size.Width, size.Height));
				textBounds = Rectangle.FromLTRB(content.Left, content.Top + size.Height, content.Right, content.Bottom);
			}
			if (!string.IsNullOrEmpty(item.Text) && textBounds.Height > 6)
				TextRenderer.DrawText(g, item.Text, Font, textBounds, Palette.Foreground, TextFormatFlags.HorizontalCenter | TextFormatFlags.WordBreak | TextFormatFlags.EndEllipsis);
		}

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			Graphics g = e.Graphics;
			using (Pen pen = new Pen(Palette.Border))
			{
				if (IsDropDown)
				{
					Image image = (Height >= 40 ? LargeImages : SmallImages).GetImage("Normal") ?? SmallImages.GetImage("Normal");
					if (image != null)
						g.DrawImage(image, new Rectangle((Width - Math.Min(image.Width, 32)) / 2, 3, Math.Min(image.Width, 32), Math.Min(image.Height, 32)));
					TextRenderer.DrawText(g, Text, Font, new Rectangle(0, 36, Width, Height - 36), Palette.Foreground, TextFormatFlags.HorizontalCenter | TextFormatFlags.WordBreak);
					return;
				}
				g.DrawRectangle(pen, 0, 0, Width - 1, Height - 1);
				for (int i = 0; i < Math.Min(ItemsInRow, _items.Count); i++)
					PaintItem(g, (GalleryItem)_items[i], GetItemBounds(i));
				g.DrawLine(pen, Width - ArrowWidth, 0, Width - ArrowWidth, Height);
			}
			int x = Width - ArrowWidth + 3, y = Height - 8;
			using (Brush brush = new SolidBrush(Palette.Foreground))
				g.FillPolygon(brush, new[] { new Point(x, y), new Point(x + 7, y), new Point(x + 3, y + 4) });
		}

		public void BeginInit()
		{
		}

		public void EndInit()
		{
		}

		protected override void Dispose(bool disposing)
		{
			if (disposing)
			{
				_popup.Dispose();
				_toolTip.Dispose();
			}
			base.Dispose(disposing);
		}
	}

	/// <summary>
	/// The popup of a gallery: all its items (of the selected category filter) by category in rows,
	/// and the menu items of its own below them.
	/// </summary>
	public partial class GalleryPopup : PopupMenu
	{
		private const int HeaderHeight = 20;
		private readonly Gallery _gallery;

		public GalleryPopup(Gallery gallery)
		{
			_gallery = gallery;
		}

		public Gallery Gallery
		{
			get { return _gallery; }
		}

		private int Columns
		{
			get { return Math.Max(Math.Max(1, _gallery.PopupMinimumItemsInRowCount), _gallery.MaximumItemsInRowCount > 0 ? _gallery.MaximumItemsInRowCount : 5); }
		}

		/// <summary>The items with their bounds, and the category headers, as they are laid out.</summary>
		private List<KeyValuePair<object, Rectangle>> LayoutGrid()
		{
			List<KeyValuePair<object, Rectangle>> cells = new List<KeyValuePair<object, Rectangle>>();
			List<GalleryItem> items = _gallery.GetFilteredItems();
			List<string> categories = new List<string>();
			foreach (GalleryItem item in items)
			{
				if (!categories.Contains(item.CategoryName))
					categories.Add(item.CategoryName);
			}
			int y = 2;
			foreach (string category in categories)
			{
				GalleryItemCategory header = null;
				foreach (GalleryItemCategory c in _gallery.ItemCategories)
				{
					if (c.Name == category)
						header = c;
				}
				if (header != null)
				{
					cells.Add(new KeyValuePair<object, Rectangle>(header, new Rectangle(2, y, Columns * _gallery.ItemWidth, HeaderHeight)));
					y += HeaderHeight;
				}
				int column = 0;
				foreach (GalleryItem item in items)
				{
					if (item.CategoryName != category)
						continue;
					if (column == Columns)
					{
						column = 0;
						y += _gallery.ItemHeight;
					}
					cells.Add(new KeyValuePair<object, Rectangle>(item, new Rectangle(2 + column * _gallery.ItemWidth, y, _gallery.ItemWidth, _gallery.ItemHeight)));
					column++;
				}
				if (column > 0)
					y += _gallery.ItemHeight;
			}
			return cells;
		}

		private int GridHeight
		{
			get
			{
				int bottom = 0;
				foreach (KeyValuePair<object, Rectangle> cell in LayoutGrid())
					bottom = Math.Max(bottom, cell.Value.Bottom);
				return bottom + 2;
			}
		}

		protected override Size MeasureContent()
		{
			Size menu = base.MeasureContent();
			int gridHeight = Math.Min(GridHeight, 400);
			return new Size(Math.Max(menu.Width, Columns * _gallery.ItemWidth + 4), gridHeight + (Items.Count > 0 ? menu.Height : 0));
		}

		protected override void OnLayout(LayoutEventArgs levent)
		{
			base.OnLayout(levent);
			// The menu's constructor lays out before the gallery is known.
			if (_gallery == null)
				return;
			int top = Math.Min(GridHeight, 400);
			foreach (System.Windows.Forms.Control item in Items)
				item.Top += top;
		}

		private GalleryItem HitTest(Point point)
		{
			foreach (KeyValuePair<object, Rectangle> cell in LayoutGrid())
			{
				if (cell.Key is GalleryItem && cell.Value.Contains(point))
					return (GalleryItem)cell.Key;
			}
			return null;
		}

		protected override void OnMouseMove(MouseEventArgs e)
		{
			base.OnMouseMove(e);
			_gallery.SetHoveredItem(HitTest(e.Location), this);
		}

		protected override void OnMouseLeave(EventArgs e)
		{
			base.OnMouseLeave(e);
			_gallery.SetHoveredItem(null, this);
		}

		protected override void OnMouseClick(MouseEventArgs e)
		{
			base.OnMouseClick(e);
			foreach (KeyValuePair<object, Rectangle> cell in LayoutGrid())
			{
				if (cell.Key is GalleryItem && cell.Value.Contains(e.Location))
				{
					HideAll();
					_gallery.ClickItem((GalleryItem)cell.Key);
					return;
				}
			}
		}

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			foreach (KeyValuePair<object, Rectangle> cell in LayoutGrid())
			{
				GalleryItemCategory header = cell.Key as GalleryItemCategory;
				if (header != null)
				{
					using (Brush brush = new SolidBrush(Palette.Caption))
						e.Graphics.FillRectangle(brush, cell.Value);
					TextRenderer.DrawText(e.Graphics, header.Text, Font, cell.Value, Palette.Foreground, TextFormatFlags.VerticalCenter | TextFormatFlags.Left);
				}
				else
				{
					_gallery.PaintItem(e.Graphics, (GalleryItem)cell.Key, cell.Value);
				}
			}
			base.OnPaintForeground(e);
		}
	}
}
