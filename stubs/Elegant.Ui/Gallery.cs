// Stand-in for the Elegant.Ui library (not in the repository): galleries, their items and
// categories, and the list with change events that they keep them in.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	/// <summary>A list that raises Changed when items are added, removed or replaced.</summary>
	public partial class ListWithEvents<T> : Collection<T>
	{
		public event EventHandler Changed;

		public void AddRange(IEnumerable<T> items)
		{
			foreach (T item in items)
				Items.Add(item);
			OnChanged();
		}

		protected override void InsertItem(int index, T item)
		{
			base.InsertItem(index, item);
			OnChanged();
		}

		protected override void RemoveItem(int index)
		{
			base.RemoveItem(index);
			OnChanged();
		}

		protected override void SetItem(int index, T item)
		{
			base.SetItem(index, item);
			OnChanged();
		}

		protected override void ClearItems()
		{
			base.ClearItems();
			OnChanged();
		}

		protected virtual void OnChanged()
		{
			Changed?.Invoke(this, EventArgs.Empty);
		}
	}

	public enum GalleryItemDrawMode
	{
		Image,
		SizeByItems,
	}

	public enum GalleryInteractionMode
	{
		Hover,
		SelectionPersistent,
	}

	/// <summary>A named group of gallery items.</summary>
	public partial class GalleryItemCategory
	{
		public GalleryItemCategory(string name, string text, bool collapsed = false, bool visible = true, Image image = null, string description = null)
		{
			Name = name;
			Text = text;
			Visible = visible;
		}

		public string Name { get; set; }
		public string Text { get; set; }
		public bool Visible { get; set; }
	}

	/// <summary>An item of a gallery: an image, a text and the name of its category.</summary>
	public partial class GalleryItem
	{
		public GalleryItem(Image image, string text, string categoryName)
		{
			Image = image;
			Text = text;
			CategoryName = categoryName;
		}

		public Image Image { get; set; }
		public string Text { get; set; }
		public string CategoryName { get; set; }
	}

	public class GalleryDrawItemEventArgs : EventArgs
	{
		public GalleryDrawItemEventArgs(Graphics graphics, object item, Rectangle bounds, Rectangle contentBounds)
		{
			Graphics = graphics;
			Item = item;
			Bounds = bounds;
			ContentBounds = contentBounds;
		}

		public Graphics Graphics { get; private set; }
		public object Item { get; private set; }
		public Rectangle Bounds { get; private set; }
		public Rectangle ContentBounds { get; private set; }
	}

	public class GalleryHoveredItemChangedEventArgs : EventArgs
	{
		public GalleryHoveredItemChangedEventArgs(object oldValue, object newValue)
		{
			OldValue = oldValue;
			NewValue = newValue;
		}

		public object OldValue { get; private set; }
		public object NewValue { get; private set; }
	}

	public class GalleryItemClickEventArgs : EventArgs
	{
		public GalleryItemClickEventArgs(object item)
		{
			Item = item;
		}

		public object Item { get; private set; }
	}

	/// <summary>
	/// Items in a grid of ItemWidth x ItemHeight cells. In the ribbon it shows as many rows as fit,
	/// with buttons on the right that scroll the rows and open a popup holding every item.
	/// Hovering and clicking an item raise the hovered-item and item-click notifications.
	/// </summary>
	public partial class Gallery : Control, ISupportInitialize
	{
		private const int ButtonsWidth = 14;
		private readonly ListWithEvents<object> _items = new ListWithEvents<object>();
		private readonly ListWithEvents<GalleryItemCategory> _itemCategories = new ListWithEvents<GalleryItemCategory>();
		private readonly GalleryPopup _popup;
		private readonly ToolTip _toolTip = new ToolTip();
		private object _hoveredItem;
		private int _firstRow;

		public Gallery()
		{
			_popup = new GalleryPopup(this);
			_items.Changed += (sender, e) => { _firstRow = 0; Invalidate(); };
			ItemWidth = 40;
			ItemHeight = 40;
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

		/// <summary>The popup that shows every item.</summary>
		public Popup Popup
		{
			get { return _popup; }
		}

		public int ItemWidth { get; set; }
		public int ItemHeight { get; set; }
		public int MaximumItemsInRowCount { get; set; }
		public GalleryItemDrawMode ItemDrawMode { get; set; }
		public GalleryInteractionMode InteractionMode { get; set; }
		public Size AutoScrollMinSize { get; set; }
		/// <summary>The property of an item whose value is its tooltip.</summary>
		public string ItemTooltipTextPropertyName { get; set; }
		public object SelectedItem { get; set; }

		public object HoveredItem
		{
			get { return _hoveredItem; }
		}

		public event EventHandler<GalleryHoveredItemChangedEventArgs> HoveredItemChanged;
		public event EventHandler<GalleryItemClickEventArgs> ItemClick;

		protected virtual void OnHoveredItemChanged(GalleryHoveredItemChangedEventArgs e)
		{
			HoveredItemChanged?.Invoke(this, e);
		}

		protected virtual void OnItemClick(GalleryItemClickEventArgs e)
		{
			ItemClick?.Invoke(this, e);
		}

		/// <summary>Draws an item: its image fitted into the cell.</summary>
		protected virtual void OnDrawItem(GalleryDrawItemEventArgs e)
		{
			GalleryItem item = e.Item as GalleryItem;
			if (item == null || item.Image == null)
				return;
			Rectangle r = e.ContentBounds;
			float k = Math.Max(1f, Math.Max((float)item.Image.Width / r.Width, (float)item.Image.Height / r.Height));
			Size size = new Size((int)(item.Image.Width / k), (int)(item.Image.Height / k));
			e.Graphics.DrawImage(item.Image, new Rectangle(r.Left + (r.Width - size.Width) / 2, r.Top + (r.Height - size.Height) / 2, size.Width, size.Height));
		}

		internal void SetHoveredItem(object item, System.Windows.Forms.Control host)
		{
			if (_hoveredItem == item)
				return;
			object old = _hoveredItem;
			_hoveredItem = item;
			host.Invalidate();
			string tip = null;
			if (item != null && !string.IsNullOrEmpty(ItemTooltipTextPropertyName))
			{
				System.Reflection.PropertyInfo property = item.GetType().GetProperty(ItemTooltipTextPropertyName);
				tip = property == null ? null : property.GetValue(item, null) as string;
			}
			_toolTip.SetToolTip(host, tip);
			OnHoveredItemChanged(new GalleryHoveredItemChangedEventArgs(old, item));
		}

		internal void ClickItem(object item)
		{
			if (InteractionMode == GalleryInteractionMode.SelectionPersistent)
				SelectedItem = item;
			OnItemClick(new GalleryItemClickEventArgs(item));
		}

		/// <summary>The cells of the items, from the first row shown, laid out in the given width.</summary>
		internal List<KeyValuePair<object, Rectangle>> GetItemBounds(int width, int firstRow)
		{
			List<KeyValuePair<object, Rectangle>> cells = new List<KeyValuePair<object, Rectangle>>();
			int columns = GetColumnCount(width);
			for (int i = firstRow * columns; i < _items.Count; i++)
				cells.Add(new KeyValuePair<object, Rectangle>(_items[i], new Rectangle((i % columns) * ItemWidth, (i / columns - firstRow) * ItemHeight, ItemWidth, ItemHeight)));
			return cells;
		}

		internal int GetColumnCount(int width)
		{
			int columns = Math.Max(1, width / Math.Max(1, ItemWidth));
			return MaximumItemsInRowCount > 0 ? Math.Min(columns, MaximumItemsInRowCount) : columns;
		}

		internal object HitTest(int width, int firstRow, Point point)
		{
			foreach (KeyValuePair<object, Rectangle> cell in GetItemBounds(width, firstRow))
			{
				if (cell.Value.Contains(point))
					return cell.Key;
			}
			return null;
		}

		internal void PaintItems(Graphics g, int width, int height, int firstRow, System.Windows.Forms.Control host)
		{
			foreach (KeyValuePair<object, Rectangle> cell in GetItemBounds(width, firstRow))
			{
				if (cell.Value.Top >= height)
					break;
				Rectangle r = cell.Value;
				if (cell.Key == _hoveredItem || cell.Key == SelectedItem && SelectedItem != null)
				{
					using (Brush brush = new SolidBrush(cell.Key == _hoveredItem ? Palette.Hover : Palette.Pressed))
						g.FillRectangle(brush, r);
				}
				OnDrawItem(new GalleryDrawItemEventArgs(g, cell.Key, r, Rectangle.Inflate(r, -3, -3)));
			}
		}

		private int ItemsAreaWidth
		{
			get { return Math.Max(1, Width - ButtonsWidth); }
		}

		private int RowCount
		{
			get
			{
				int columns = GetColumnCount(ItemsAreaWidth);
				return (_items.Count + columns - 1) / columns;
			}
		}

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			PaintItems(e.Graphics, ItemsAreaWidth, Height, _firstRow, this);
			int x = ItemsAreaWidth, third = Height / 3;
			using (Pen pen = new Pen(Palette.Border))
			{
				e.Graphics.DrawRectangle(pen, 0, 0, Width - 1, Height - 1);
				e.Graphics.DrawLine(pen, x, 0, x, Height);
				e.Graphics.DrawLine(pen, x, third, Width, third);
				e.Graphics.DrawLine(pen, x, 2 * third, Width, 2 * third);
			}
			using (Brush brush = new SolidBrush(Enabled ? Palette.Foreground : SystemColors.GrayText))
			{
				int cx = x + ButtonsWidth / 2;
				e.Graphics.FillPolygon(brush, new[] { new Point(cx - 3, third / 2 + 2), new Point(cx + 4, third / 2 + 2), new Point(cx, third / 2 - 2) });
				e.Graphics.FillPolygon(brush, new[] { new Point(cx - 3, third + third / 2 - 1), new Point(cx + 4, third + third / 2 - 1), new Point(cx, third + third / 2 + 3) });
				e.Graphics.FillRectangle(brush, cx - 3, 2 * third + third / 2 - 3, 7, 1);
				e.Graphics.FillPolygon(brush, new[] { new Point(cx - 3, 2 * third + third / 2), new Point(cx + 4, 2 * third + third / 2), new Point(cx, 2 * third + third / 2 + 4) });
			}
		}

		protected override void OnMouseMove(MouseEventArgs e)
		{
			base.OnMouseMove(e);
			SetHoveredItem(e.X < ItemsAreaWidth ? HitTest(ItemsAreaWidth, _firstRow, e.Location) : null, this);
		}

		protected override void OnMouseLeave(EventArgs e)
		{
			base.OnMouseLeave(e);
			SetHoveredItem(null, this);
		}

		protected override void OnMouseClick(MouseEventArgs e)
		{
			base.OnMouseClick(e);
			if (e.Button != MouseButtons.Left)
				return;
			if (e.X < ItemsAreaWidth)
			{
				object item = HitTest(ItemsAreaWidth, _firstRow, e.Location);
				if (item != null)
					ClickItem(item);
				return;
			}
			int button = e.Y * 3 / Math.Max(1, Height);
			if (button == 0)
				_firstRow = Math.Max(0, _firstRow - 1);
			else if (button == 1)
				_firstRow = Math.Max(0, Math.Min(RowCount - 1, _firstRow + 1));
			else
				_popup.Show(this);
			Invalidate();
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

		/// <summary>The popup of a gallery: every item, below the gallery, at the gallery's width.</summary>
		private class GalleryPopup : Popup
		{
			private readonly Gallery _gallery;

			public GalleryPopup(Gallery gallery)
			{
				_gallery = gallery;
			}

			protected override Size MeasureContent()
			{
				int columns = _gallery.GetColumnCount(Math.Max(_gallery.Width, _gallery.ItemWidth * Math.Max(1, _gallery.MaximumItemsInRowCount)));
				int rows = Math.Max(1, (_gallery.Items.Count + columns - 1) / columns);
				return new Size(columns * _gallery.ItemWidth + 2, Math.Min(rows * _gallery.ItemHeight, 600) + 2);
			}

			protected override void OnPaintForeground(PaintEventArgs e)
			{
				_gallery.PaintItems(e.Graphics, Width - 2, Height, 0, this);
				using (Pen pen = new Pen(Palette.Border))
					e.Graphics.DrawRectangle(pen, 0, 0, Width - 1, Height - 1);
			}

			protected override void OnMouseMove(MouseEventArgs e)
			{
				base.OnMouseMove(e);
				_gallery.SetHoveredItem(_gallery.HitTest(Width - 2, 0, e.Location), this);
			}

			protected override void OnMouseLeave(EventArgs e)
			{
				base.OnMouseLeave(e);
				_gallery.SetHoveredItem(null, this);
			}

			protected override void OnMouseClick(MouseEventArgs e)
			{
				base.OnMouseClick(e);
				object item = _gallery.HitTest(Width - 2, 0, e.Location);
				if (item == null)
					return;
				Hide();
				_gallery.ClickItem(item);
			}
		}
	}
}
