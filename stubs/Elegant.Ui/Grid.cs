// Stand-in for the Elegant.Ui library (not in the repository): the bound grid, its columns, rows,
// cells, cell buttons and cell styles.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	/// <summary>How a date and time shows.</summary>
	public enum DateTimePickerFormat
	{
		Long,
		Short,
		LongTime,
		ShortTime,
		Custom,
	}
}

namespace Elegant.Ui.Grid
{
	public delegate void CellButtonEventHandler(object sender, CellButtonEventArgs e);
	public delegate void ModifyCellStyleEventHandler(object sender, ModifyCellStyleEventArgs e);

	public class CellButtonEventArgs : EventArgs
	{
		public CellButtonEventArgs(CellButton button)
		{
			Button = button;
		}

		public CellButton Button { get; private set; }
	}

	/// <summary>The style a cell is about to be painted with; changes to it show in the cell.</summary>
	public class ModifyCellStyleEventArgs : EventArgs
	{
		public ModifyCellStyleEventArgs(Cell cell, CellStyle style)
		{
			Cell = cell;
			Style = style;
		}

		public Cell Cell { get; private set; }
		public CellStyle Style { get; private set; }
	}

	/// <summary>
	/// A cell style holds only the values set on it; the style a cell paints with is made by laying
	/// the grid's styles of the cell's style type and its base types, then the column's, over a new one.
	/// </summary>
	public partial class CellStyle
	{
		private readonly Dictionary<string, object> _values = new Dictionary<string, object>();

		protected T Get<T>(string name, T defaultValue)
		{
			object value;
			return _values.TryGetValue(name, out value) ? (T)value : defaultValue;
		}

		protected void Set(string name, object value)
		{
			_values[name] = value;
		}

		internal void ApplyTo(CellStyle target)
		{
			foreach (KeyValuePair<string, object> value in _values)
				target._values[value.Key] = value.Value;
		}

		public bool AllowEdit
		{
			get { return Get("AllowEdit", true); }
			set { Set("AllowEdit", value); }
		}

		public Color BackgroundColor
		{
			get { return Get("BackgroundColor", Color.Empty); }
			set { Set("BackgroundColor", value); }
		}

		public int MinimalHeight
		{
			get { return Get("MinimalHeight", 0); }
			set { Set("MinimalHeight", value); }
		}
	}

	public partial class TextCellStyle : CellStyle
	{
		public ContentAlignment TextAlignment
		{
			get { return Get("TextAlignment", ContentAlignment.MiddleLeft); }
			set { Set("TextAlignment", value); }
		}

		public Color TextColor
		{
			get { return Get("TextColor", Color.Empty); }
			set { Set("TextColor", value); }
		}

		/// <summary>Whether the right button shows in every cell, not only in the focused one.</summary>
		public bool AlwaysShowRightButton
		{
			get { return Get("AlwaysShowRightButton", false); }
			set { Set("AlwaysShowRightButton", value); }
		}

		public string RightButtonText
		{
			get { return Get<string>("RightButtonText", null); }
			set { Set("RightButtonText", value); }
		}

		/// <summary>The type of the button at the right of the cell, such as TextCellButton; null for none.</summary>
		public Type RightButtonType
		{
			get { return Get<Type>("RightButtonType", null); }
			set { Set("RightButtonType", value); }
		}
	}

	public partial class DateTimeCellStyle : TextCellStyle
	{
		public DateTimePickerFormat Format
		{
			get { return Get("Format", DateTimePickerFormat.Long); }
			set { Set("Format", value); }
		}
	}

	public partial class ComboBoxCellStyle : TextCellStyle
	{
	}

	public partial class NumericCellStyle : TextCellStyle
	{
	}

	public partial class ColumnHeaderCellStyle : TextCellStyle
	{
	}

	public partial class GroupRowCellStyle : TextCellStyle
	{
	}

	public partial class RowHeaderCellStyle : CellStyle
	{
	}

	public partial class ColumnHeaderRowHeaderCellStyle : RowHeaderCellStyle
	{
	}

	public partial class CellButtonStyle
	{
	}

	public partial class ExpandCellButtonStyle : CellButtonStyle
	{
	}

	public partial class EllipsisCellButtonStyle : CellButtonStyle
	{
	}

	public partial class DropDownCellButtonStyle : CellButtonStyle
	{
	}

	public partial class CheckBoxCellButtonStyle : CellButtonStyle
	{
	}

	public partial class TextCellButtonStyle : CellButtonStyle
	{
	}

	public partial class SortArrowCellButtonStyle : CellButtonStyle
	{
	}

	public class CellStyleCollection : ListWithEvents<CellStyle>
	{
	}

	public class CellButtonStyleCollection : ListWithEvents<CellButtonStyle>
	{
	}

	/// <summary>A button inside a cell.</summary>
	public partial class CellButton
	{
		public Cell Cell { get; internal set; }
		public string Text { get; set; }
	}

	/// <summary>A button that shows a text, such as "Execute".</summary>
	public partial class TextCellButton : CellButton
	{
	}

	public abstract partial class Row
	{
		public BoundGridControl Grid { get; internal set; }
	}

	/// <summary>The row of column headers.</summary>
	public partial class HeaderRow : Row
	{
	}

	/// <summary>A row that shows one item of the data source.</summary>
	public partial class DataRow : Row
	{
		public DataRow(object data)
		{
			Data = data;
		}

		/// <summary>The item of the data source.</summary>
		public object Data { get; private set; }
	}

	/// <summary>A cell: one column of one row. It paints itself with the style it is given.</summary>
	public partial class Cell
	{
		public Row Row { get; internal set; }
		public Column Column { get; internal set; }

		/// <summary>The value of the column's property of the row's item.</summary>
		public object Value
		{
			get
			{
				PropertyDescriptor property = Property;
				return property == null ? null : property.GetValue(((DataRow)Row).Data);
			}
			set
			{
				PropertyDescriptor property = Property;
				if (property != null)
					property.SetValue(((DataRow)Row).Data, value);
			}
		}

		private PropertyDescriptor Property
		{
			get
			{
				DataRow row = Row as DataRow;
				return row == null || row.Data == null || string.IsNullOrEmpty(Column.DataPropertyName) ? null : TypeDescriptor.GetProperties(row.Data)[Column.DataPropertyName];
			}
		}

		/// <summary>The style type this cell paints with.</summary>
		protected internal virtual Type StyleType
		{
			get { return typeof(CellStyle); }
		}

		protected internal virtual void Paint(Graphics g, Rectangle bounds, CellStyle style)
		{
		}

		/// <summary>A click inside the cell, in cell coordinates.</summary>
		protected internal virtual void OnClick(Point location, Rectangle bounds, CellStyle style)
		{
		}
	}

	public partial class TextCell : Cell
	{
		protected internal override Type StyleType
		{
			get { return typeof(TextCellStyle); }
		}

		protected virtual string GetText(CellStyle style)
		{
			object value = Value;
			return value == null || value is DBNull ? "" : value.ToString();
		}

		private static TextFormatFlags GetFlags(ContentAlignment alignment)
		{
			string name = alignment.ToString();
			TextFormatFlags flags = TextFormatFlags.SingleLine | TextFormatFlags.EndEllipsis;
			flags |= name.StartsWith("Top") ? TextFormatFlags.Top : name.StartsWith("Bottom") ? TextFormatFlags.Bottom : TextFormatFlags.VerticalCenter;
			flags |= name.EndsWith("Center") ? TextFormatFlags.HorizontalCenter : name.EndsWith("Right") ? TextFormatFlags.Right : TextFormatFlags.Left;
			return flags;
		}

		/// <summary>The bounds of the right button, or empty when the cell shows none.</summary>
		internal Rectangle GetRightButtonBounds(Rectangle bounds, TextCellStyle style, Font font)
		{
			if (style.RightButtonType == null || !style.AlwaysShowRightButton)
				return Rectangle.Empty;
			int width = TextRenderer.MeasureText(style.RightButtonText ?? "", font).Width + 10;
			return new Rectangle(bounds.Right - width - 2, bounds.Top + 2, width, bounds.Height - 4);
		}

		protected internal override void Paint(Graphics g, Rectangle bounds, CellStyle style)
		{
			TextCellStyle textStyle = (TextCellStyle)style;
			Font font = Row.Grid.Font;
			Rectangle button = GetRightButtonBounds(bounds, textStyle, font);
			Rectangle text = Rectangle.FromLTRB(bounds.Left + 3, bounds.Top, (button.IsEmpty ? bounds.Right : button.Left) - 2, bounds.Bottom);
			Color color = textStyle.TextColor.IsEmpty ? SystemColors.WindowText : textStyle.TextColor;
			TextRenderer.DrawText(g, GetText(style), font, text, color, GetFlags(textStyle.TextAlignment));
			if (!button.IsEmpty)
			{
				g.FillRectangle(SystemBrushes.Control, button);
				g.DrawRectangle(SystemPens.ControlDark, button);
				TextRenderer.DrawText(g, textStyle.RightButtonText, font, button, SystemColors.ControlText, TextFormatFlags.HorizontalCenter | TextFormatFlags.VerticalCenter);
			}
		}

		protected internal override void OnClick(Point location, Rectangle bounds, CellStyle style)
		{
			TextCellStyle textStyle = (TextCellStyle)style;
			if (!GetRightButtonBounds(bounds, textStyle, Row.Grid.Font).Contains(location))
				return;
			CellButton button = (CellButton)Activator.CreateInstance(textStyle.RightButtonType);
			button.Cell = this;
			button.Text = textStyle.RightButtonText;
			Row.Grid.OnCellButtonClick(new CellButtonEventArgs(button));
		}
	}

	public partial class DateTimeCell : TextCell
	{
		protected internal override Type StyleType
		{
			get { return typeof(DateTimeCellStyle); }
		}

		protected override string GetText(CellStyle style)
		{
			object value = Value;
			if (!(value is DateTime))
				return base.GetText(style);
			DateTime time = (DateTime)value;
			switch (((DateTimeCellStyle)style).Format)
			{
				case DateTimePickerFormat.LongTime:
					return time.ToLongTimeString();
				case DateTimePickerFormat.ShortTime:
					return time.ToShortTimeString();
				case DateTimePickerFormat.Short:
					return time.ToShortDateString();
				default:
					return time.ToLongDateString();
			}
		}
	}

	/// <summary>A check box of a bool value; a click flips the value when the style allows editing.</summary>
	public partial class CheckBoxCell : Cell
	{
		private static Rectangle GetBoxBounds(Rectangle bounds)
		{
			return new Rectangle(bounds.Left + (bounds.Width - 13) / 2, bounds.Top + (bounds.Height - 13) / 2, 12, 12);
		}

		protected internal override void Paint(Graphics g, Rectangle bounds, CellStyle style)
		{
			Rectangle box = GetBoxBounds(bounds);
			g.FillRectangle(style.AllowEdit ? SystemBrushes.Window : SystemBrushes.Control, box);
			g.DrawRectangle(SystemPens.ControlDark, box);
			if (Value is bool && (bool)Value)
			{
				using (Pen pen = new Pen(SystemColors.WindowText, 2))
					g.DrawLines(pen, new[] { new Point(box.Left + 2, box.Top + 6), new Point(box.Left + 5, box.Top + 9), new Point(box.Left + 10, box.Top + 3) });
			}
		}

		protected internal override void OnClick(Point location, Rectangle bounds, CellStyle style)
		{
			if (style.AllowEdit && Value is bool)
			{
				Value = !(bool)Value;
				Row.Grid.Invalidate(bounds);
			}
		}
	}

	/// <summary>A column header: the column's header text.</summary>
	public partial class ColumnHeaderCell : TextCell
	{
		protected internal override Type StyleType
		{
			get { return typeof(ColumnHeaderCellStyle); }
		}

		protected override string GetText(CellStyle style)
		{
			return Column.HeaderText;
		}
	}

	public partial class Column
	{
		private readonly CellStyleCollection _cellStyles = new CellStyleCollection();

		public Column()
		{
			Width = 100;
			Visible = true;
			AllowSorting = true;
		}

		public string DataPropertyName { get; set; }
		public string HeaderText { get; set; }
		public int Width { get; set; }
		public float FillWeight { get; set; }
		public bool Visible { get; set; }
		public bool AllowSorting { get; set; }
		public string MappingDisplayDataMember { get; set; }
		public string MappingValueDataMember { get; set; }

		/// <summary>The type of the column's cells; TextCell when none is set.</summary>
		public Type CellType { get; set; }

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public CellStyleCollection CellStyles
		{
			get { return _cellStyles; }
		}
	}

	/// <summary>The column of row headers at the left of the grid.</summary>
	public partial class RowHeaderColumn : Column
	{
		public RowHeaderColumn()
		{
			Width = 20;
			Visible = false;
		}
	}

	public class ColumnCollection : ListWithEvents<Column>
	{
		private readonly BoundGridControl _owner;

		internal ColumnCollection(BoundGridControl owner)
		{
			_owner = owner;
		}

		protected override void InsertItem(int index, Column item)
		{
			base.InsertItem(index, item);
			_owner.Invalidate();
		}
	}

	/// <summary>
	/// A grid bound to a list (a list such as CommandManager.Commands, or a table of a DataSet named
	/// by DataMember): a header row, then a row per item that follows the items added, removed and
	/// changed. Each painted cell raises ModifyCellStyle with the style it is about to use.
	/// </summary>
	public partial class BoundGridControl : Control, ISupportInitialize
	{
		private readonly ColumnCollection _columns;
		private readonly CellStyleCollection _cellStyles = new CellStyleCollection();
		private readonly CellButtonStyleCollection _cellButtonStyles = new CellButtonStyleCollection();
		private readonly RowHeaderColumn _rowHeaderColumn = new RowHeaderColumn();
		private readonly HeaderRow _headerRow = new HeaderRow();
		private readonly List<DataRow> _rows = new List<DataRow>();
		private readonly VerticalScrollBar _scrollBar = new VerticalScrollBar();
		private object _dataSource;
		private string _dataMember;
		private IList _list;
		private BorderStyle _borderStyle = BorderStyle.FixedSingle;

		public BoundGridControl()
		{
			_columns = new ColumnCollection(this);
			_headerRow.Grid = this;
			UseVisualThemeForBackground = false;
			VerticalScrollBarVisible = true;
			VerticalScrollBarEnabled = true;
			_scrollBar.Dock = DockStyle.Right;
			_scrollBar.SmallChange = 1;
			_scrollBar.ValueChanged += (sender, e) => Invalidate();
			Controls.Add(_scrollBar);
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public ColumnCollection Columns
		{
			get { return _columns; }
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public CellStyleCollection CellStyles
		{
			get { return _cellStyles; }
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public CellButtonStyleCollection CellButtonStyles
		{
			get { return _cellButtonStyles; }
		}

		public RowHeaderColumn RowHeaderColumn
		{
			get { return _rowHeaderColumn; }
		}

		public BorderStyle BorderStyle
		{
			get { return _borderStyle; }
			set { _borderStyle = value; Invalidate(); }
		}

		public int DataRowIndent { get; set; }
		public bool FullRowFocus { get; set; }
		public bool GroupByBoxVisible { get; set; }
		public bool AllowRowSelection { get; set; }
		public bool HorizontalScrollBarEnabled { get; set; }
		public bool HorizontalScrollBarVisible { get; set; }
		public bool VerticalScrollBarEnabled { get; set; }
		public bool VerticalScrollBarVisible { get; set; }

		public object DataSource
		{
			get { return _dataSource; }
			set { _dataSource = value; Bind(); }
		}

		public string DataMember
		{
			get { return _dataMember; }
			set { _dataMember = value; Bind(); }
		}

		public event CellButtonEventHandler CellButtonClick;
		public event ModifyCellStyleEventHandler ModifyCellStyle;

		protected internal virtual void OnCellButtonClick(CellButtonEventArgs e)
		{
			CellButtonClick?.Invoke(this, e);
		}

		protected virtual void OnModifyCellStyle(ModifyCellStyleEventArgs e)
		{
			ModifyCellStyle?.Invoke(this, e);
		}

		private void Bind()
		{
			IBindingList old = _list as IBindingList;
			if (old != null)
				old.ListChanged -= List_ListChanged;
			object source = _dataSource;
			if (source is System.Data.DataSet && !string.IsNullOrEmpty(_dataMember))
				source = ((System.Data.DataSet)source).Tables[_dataMember];
			if (source is IListSource)
				source = ((IListSource)source).GetList();
			_list = source as IList;
			IBindingList list = _list as IBindingList;
			if (list != null)
				list.ListChanged += List_ListChanged;
			FillRows();
		}

		private void List_ListChanged(object sender, ListChangedEventArgs e)
		{
			if (e.ListChangedType == ListChangedType.ItemChanged)
				Invalidate();
			else
				FillRows();
		}

		private void FillRows()
		{
			_rows.Clear();
			if (_list != null)
			{
				foreach (object item in _list)
					_rows.Add(new DataRow(item) { Grid = this });
			}
			UpdateScrollBar();
			Invalidate();
		}

		private int HeaderHeight
		{
			get { return Math.Max(GetStyle(new ColumnHeaderCell { Row = _headerRow }, null).MinimalHeight, Font.Height + 6); }
		}

		private int RowHeight
		{
			get { return Font.Height + 6; }
		}

		private int VisibleRowCount
		{
			get { return Math.Max(1, (Height - HeaderHeight) / RowHeight); }
		}

		private void UpdateScrollBar()
		{
			_scrollBar.Maximum = Math.Max(0, _rows.Count - 1);
			_scrollBar.LargeChange = VisibleRowCount;
			_scrollBar.Visible = VerticalScrollBarVisible && _rows.Count > VisibleRowCount;
			_scrollBar.Enabled = VerticalScrollBarEnabled;
		}

		protected override void OnResize(EventArgs e)
		{
			base.OnResize(e);
			UpdateScrollBar();
		}

		protected override void OnMouseDown(MouseEventArgs e)
		{
			base.OnMouseDown(e);
			Focus();
		}

		protected override void OnMouseWheel(MouseEventArgs e)
		{
			base.OnMouseWheel(e);
			_scrollBar.Value -= e.Delta / 120 * 3;
		}

		/// <summary>Scrolls so that the row of the item is in view.</summary>
		public void EnsureVisibleVerticallyByDataSourceItem(object item)
		{
			int index = _rows.FindIndex(row => Equals(row.Data, item));
			if (index < 0)
				return;
			if (index < _scrollBar.Value)
				_scrollBar.Value = index;
			else if (index >= _scrollBar.Value + VisibleRowCount)
				_scrollBar.Value = index - VisibleRowCount + 1;
		}

		/// <summary>The style the cell paints with: the grid's, then the column's styles of its type laid over a new one.</summary>
		private CellStyle GetStyle(Cell cell, Column column)
		{
			Type type = cell.StyleType;
			CellStyle style = (CellStyle)Activator.CreateInstance(type);
			List<Type> types = new List<Type>();
			for (Type t = type; t != typeof(object); t = t.BaseType)
				types.Insert(0, t);
			foreach (CellStyleCollection styles in new[] { _cellStyles, column == null ? null : column.CellStyles })
			{
				if (styles == null)
					continue;
				foreach (Type t in types)
				{
					foreach (CellStyle s in styles)
					{
						if (s.GetType() == t)
							s.ApplyTo(style);
					}
				}
			}
			return style;
		}

		private Cell CreateCell(Row row, Column column)
		{
			Cell cell = row is HeaderRow ? new ColumnHeaderCell() : (Cell)Activator.CreateInstance(column.CellType ?? typeof(TextCell));
			cell.Row = row;
			cell.Column = column;
			return cell;
		}

		/// <summary>The visible columns with their left edges.</summary>
		private IEnumerable<KeyValuePair<Column, Rectangle>> GetColumnBounds(int top, int height)
		{
			int x = _rowHeaderColumn.Visible ? _rowHeaderColumn.Width : 0;
			foreach (Column column in _columns)
			{
				if (!column.Visible)
					continue;
				yield return new KeyValuePair<Column, Rectangle>(column, new Rectangle(x, top, column.Width, height));
				x += column.Width;
			}
		}

		private void PaintCell(Graphics g, Row row, Column column, Rectangle bounds, bool header)
		{
			Cell cell = CreateCell(row, column);
			CellStyle style = GetStyle(cell, header ? null : column);
			OnModifyCellStyle(new ModifyCellStyleEventArgs(cell, style));
			Color back = !style.BackgroundColor.IsEmpty ? style.BackgroundColor : header ? Palette.Caption : SystemColors.Window;
			using (Brush brush = new SolidBrush(back))
				g.FillRectangle(brush, bounds);
			cell.Paint(g, bounds, style);
			using (Pen pen = new Pen(Palette.Border))
			{
				g.DrawLine(pen, bounds.Right - 1, bounds.Top, bounds.Right - 1, bounds.Bottom - 1);
				g.DrawLine(pen, bounds.Left, bounds.Bottom - 1, bounds.Right - 1, bounds.Bottom - 1);
			}
		}

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			Graphics g = e.Graphics;
			g.FillRectangle(SystemBrushes.Window, ClientRectangle);
			int headerHeight = HeaderHeight, rowHeight = RowHeight;
			foreach (KeyValuePair<Column, Rectangle> column in GetColumnBounds(0, headerHeight))
				PaintCell(g, _headerRow, column.Key, column.Value, true);
			int y = headerHeight;
			for (int i = _scrollBar.Value; i < _rows.Count && y < Height; i++, y += rowHeight)
			{
				foreach (KeyValuePair<Column, Rectangle> column in GetColumnBounds(y, rowHeight))
					PaintCell(g, _rows[i], column.Key, column.Value, false);
			}
			if (_rowHeaderColumn.Visible)
			{
				using (Brush brush = new SolidBrush(Palette.Caption))
					g.FillRectangle(brush, 0, 0, _rowHeaderColumn.Width, Math.Min(y, Height));
				using (Pen pen = new Pen(Palette.Border))
				{
					for (int line = headerHeight; line <= y; line += rowHeight)
						g.DrawLine(pen, 0, line - 1, _rowHeaderColumn.Width - 1, line - 1);
					g.DrawLine(pen, _rowHeaderColumn.Width - 1, 0, _rowHeaderColumn.Width - 1, Math.Min(y, Height));
				}
			}
			if (_borderStyle != BorderStyle.None)
			{
				using (Pen pen = new Pen(Palette.Border))
					g.DrawRectangle(pen, 0, 0, Width - 1, Height - 1);
			}
		}

		protected override void OnMouseClick(MouseEventArgs e)
		{
			base.OnMouseClick(e);
			int headerHeight = HeaderHeight;
			if (e.Button != MouseButtons.Left || e.Y < headerHeight)
				return;
			int index = _scrollBar.Value + (e.Y - headerHeight) / RowHeight;
			if (index >= _rows.Count)
				return;
			int top = headerHeight + (index - _scrollBar.Value) * RowHeight;
			foreach (KeyValuePair<Column, Rectangle> column in GetColumnBounds(top, RowHeight))
			{
				if (!column.Value.Contains(e.Location))
					continue;
				Cell cell = CreateCell(_rows[index], column.Key);
				CellStyle style = GetStyle(cell, column.Key);
				cell.OnClick(e.Location, column.Value, style);
				return;
			}
		}

		public void BeginInit()
		{
		}

		public void EndInit()
		{
		}
	}
}
