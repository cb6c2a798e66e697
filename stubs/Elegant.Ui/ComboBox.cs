// Stand-in for the Elegant.Ui library (not in the repository): input controls with a label,
// the combo box and the numeric up-down.
using System;
using System.Collections;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	public enum ComboBoxState
	{
		Normal,
		Hovered,
		Focused,
		Disabled,
	}

	public enum NumericUpDownState
	{
		Normal,
		Hovered,
		Focused,
		Disabled,
	}

	/// <summary>A control with a label; the label area is as wide as its template text.</summary>
	public abstract partial class ControlWithLabel : Control
	{
		private string _labelText;
		private string _labelAreaWidthTemplate;

		/// <summary>Kept only: the hint text an empty editor would show, and its style.</summary>
		public string BannerText { get; set; }
		public FontStyle BannerTextStyle { get; set; }

		public string LabelText
		{
			get { return _labelText; }
			set { _labelText = value; PerformLayout(); Invalidate(); }
		}

		public string LabelAreaWidthTemplate
		{
			get { return _labelAreaWidthTemplate; }
			set { _labelAreaWidthTemplate = value; PerformLayout(); Invalidate(); }
		}
	}

	/// <summary>An input control with an optional image and label left of its editor.</summary>
	public abstract partial class InputControlWithLabel : ControlWithLabel
	{
		private int _textEditorWidth;

		/// <summary>The width of the editor part; 0 gives the editor all the room.</summary>
		public int TextEditorWidth
		{
			get { return _textEditorWidth; }
			set { _textEditorWidth = value; PerformLayout(); }
		}

		private int LabelAreaWidth
		{
			get
			{
				int width = SmallImages.GetImage("Normal") != null ? 20 : 0;
				string template = string.IsNullOrEmpty(LabelAreaWidthTemplate) ? LabelText : LabelAreaWidthTemplate;
				if (!string.IsNullOrEmpty(template) || !string.IsNullOrEmpty(LabelText))
					width += Math.Max(TextRenderer.MeasureText(template ?? "", Font).Width, TextRenderer.MeasureText(LabelText ?? "", Font).Width) + 4;
				return width;
			}
		}

		/// <summary>The editor's own width: TextEditorWidth, or 100 pixels when it is 0.</summary>
		private int PreferredEditorWidth
		{
			get { return _textEditorWidth > 0 ? _textEditorWidth + 20 : 100; }
		}

		/// <summary>The label area and the editor.</summary>
		public override Size GetPreferredSize(Size proposedSize)
		{
			return new Size(LabelAreaWidth + PreferredEditorWidth, 22);
		}

		/// <summary>The part of the control the editor takes: its own width (with TextEditorWidth 0, at
		/// least all the room after the label); a control too narrow for both cuts the label, not the editor.</summary>
		protected Rectangle EditorBounds
		{
			get
			{
				int width = Math.Min(Width, _textEditorWidth > 0 ? PreferredEditorWidth : Math.Max(PreferredEditorWidth, Width - LabelAreaWidth));
				return new Rectangle(Width - width, 0, width, Height);
			}
		}

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			Image image = SmallImages.GetImage("Normal");
			int x = 0;
			if (image != null)
			{
				e.Graphics.DrawImage(image, new Rectangle(0, (Height - 16) / 2, 16, 16));
				x = 20;
			}
			if (!string.IsNullOrEmpty(LabelText))
				TextRenderer.DrawText(e.Graphics, LabelText, Font, new Rectangle(x, 0, EditorBounds.Left - x, Height), Enabled ? Palette.Foreground : SystemColors.GrayText, TextFormatFlags.VerticalCenter | TextFormatFlags.Left | TextFormatFlags.SingleLine | TextFormatFlags.EndEllipsis);
			base.OnPaintForeground(e);
		}
	}

	/// <summary>The items of an Elegant combo box.</summary>
	public class ComboBoxItemCollection : System.Windows.Forms.ComboBox.ObjectCollection
	{
		public ComboBoxItemCollection(System.Windows.Forms.ComboBox owner)
			: base(owner)
		{
		}
	}

	public class DrawComboBoxItemEventArgs : EventArgs
	{
		private readonly ComboBox _owner;

		public DrawComboBoxItemEventArgs(ComboBox owner, Graphics graphics, Rectangle bounds, Rectangle boundsRelativeToPopup, int itemIndex, bool isSelected)
		{
			_owner = owner;
			Graphics = graphics;
			Bounds = bounds;
			BoundsRelativeToPopup = boundsRelativeToPopup;
			ItemIndex = itemIndex;
			IsSelected = isSelected;
		}

		public Graphics Graphics { get; private set; }
		public Rectangle Bounds { get; private set; }
		public Rectangle BoundsRelativeToPopup { get; private set; }
		public int ItemIndex { get; private set; }
		public bool IsSelected { get; private set; }

		public Color TextColor
		{
			get { return IsSelected ? SystemColors.HighlightText : SystemColors.WindowText; }
		}

		public Font Font
		{
			get { return _owner.Font; }
		}

		public void PaintNormalBackground()
		{
			Graphics.FillRectangle(SystemBrushes.Window, Bounds);
		}

		public void PaintSelectedBackground()
		{
			Graphics.FillRectangle(SystemBrushes.Highlight, Bounds);
		}
	}

	/// <summary>
	/// A combo box that draws its items itself (through <see cref="OnDrawItem"/>) in a drop-down
	/// list; the selected item is the bound command's data.
	/// </summary>
	[ToolboxItem(true)]
	public partial class ComboBox : InputControlWithLabel
	{
		private static readonly System.Windows.Forms.ComboBox _itemsOwner = new System.Windows.Forms.ComboBox();
		private readonly ComboBoxItemCollection _items = new ComboBoxItemCollection(_itemsOwner);
		private readonly System.Windows.Forms.TextBox _textBox = new System.Windows.Forms.TextBox();
		private readonly ListBox _list = new ListBox();
		private readonly Popup _popup = new Popup();
		private object _dataSource;
		private int _selectedIndex = -1;
		private bool _editable = true;
		private bool _typing;

		public ComboBox()
		{
			ItemHeight = 18;
			_textBox.BorderStyle = BorderStyle.None;
			_textBox.TextChanged += TextBox_TextChanged;
			_textBox.KeyDown += TextBox_KeyDown;
			_textBox.KeyPress += (sender, e) => _typing = !char.IsControl(e.KeyChar);
			Controls.Add(_textBox);
			_list.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed;
			_list.BorderStyle = BorderStyle.None;
			_list.IntegralHeight = false;
			_list.Dock = DockStyle.Fill;
			_list.DrawItem += List_DrawItem;
			_list.MouseClick += List_MouseClick;
			_popup.Controls.Add(_list);
			_popup.Hidden += (sender, e) => Invalidate();
			Size = new Size(120, 22);
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public ComboBoxItemCollection Items
		{
			get { return ItemsSource != null ? ItemsSource.Items : _items; }
		}

		/// <summary>The combo box whose items this one shows, as a toolbar copy does.</summary>
		internal ComboBox ItemsSource { get; set; }

		/// <summary>
		/// Only kept in this stub: the drop-down list always draws through OnDrawItem, whereas a
		/// WinForms combo box with DrawMode.Normal draws its items itself.
		/// </summary>
		public System.Windows.Forms.DrawMode DrawMode { get; set; }
		public Size SelectedItemImageSize { get; set; }

		/// <summary>The property of the items whose value is the image shown beside them.</summary>
		public string ItemImagePropertyName { get; set; }
		public int ItemHeight { get; set; }
		public int MaxDropDownItems { get; set; } = 12;
		/// <summary>
		/// Only kept in this stub: items stay in the order they were added, unlike a WinForms combo
		/// box with Sorted set, which sorts them.
		/// </summary>
		public bool Sorted { get; set; }
		/// <summary>
		/// FormattingEnabled, FormatString and FormatInfo are only kept here: GetItemText never
		/// applies them, whereas a WinForms list control formats item text with them when
		/// formatting is enabled.
		/// </summary>
		public bool FormattingEnabled { get; set; }
		public string FormatString { get; set; }
		public IFormatProvider FormatInfo { get; set; }
		/// <summary>
		/// Only kept in this stub: setting it selects no item, unlike a WinForms list control,
		/// which selects the item whose ValueMember value matches.
		/// </summary>
		public object SelectedValue { get; set; }
		public string DisplayMember { get; set; }
		/// <summary>The largest height and the least width of the drop-down list; 0 leaves them to the items and the box.</summary>
		public int DropDownHeight { get; set; }
		public int DropDownWidth { get; set; }

		/// <summary>
		/// Of these settings, only Append with a CustomSource has any effect here (see
		/// AppendCompletion); a WinForms combo box also offers suggestion lists and other sources.
		/// </summary>
		public AutoCompleteMode AutoCompleteMode { get; set; }
		public AutoCompleteSource AutoCompleteSource { get; set; }
		public AutoCompleteStringCollection AutoCompleteCustomSource { get; set; }

		public bool Editable
		{
			get { return _editable; }
			set { _editable = value; _textBox.Visible = value; PerformLayout(); Invalidate(); }
		}

		/// <summary>The editable part, where the user types.</summary>
		protected System.Windows.Forms.TextBox TextBox
		{
			get { return _textBox; }
		}

		public bool DroppedDown
		{
			get { return _popup.IsShown; }
			set
			{
				if (value == DroppedDown || !IsHandleCreated && value)
					return;
				if (value)
					ShowDropDown();
				else
					_popup.Hide();
			}
		}

		/// <summary>Fills the items from a list, such as an Array.</summary>
		public object DataSource
		{
			get { return _dataSource; }
			set
			{
				_dataSource = value;
				Items.Clear();
				IEnumerable list = value is IListSource ? ((IListSource)value).GetList() : value as IEnumerable;
				if (list != null)
				{
					foreach (object item in list)
						Items.Add(item);
				}
				SelectedIndex = Items.Count > 0 ? 0 : -1;
			}
		}

		public event EventHandler SelectedIndexChanged;
		public event EventHandler SelectedItemChanged;

		public int SelectedIndex
		{
			get { return _selectedIndex < Items.Count ? _selectedIndex : -1; }
			set
			{
				if (value < -1 || value >= Items.Count)
					throw new ArgumentOutOfRangeException("value");
				if (_selectedIndex == value)
					return;
				_selectedIndex = value;
				object item = SelectedItem;
				_textBox.TextChanged -= TextBox_TextChanged;
				_textBox.Text = item == null ? "" : GetItemText(item);
				_textBox.TextChanged += TextBox_TextChanged;
				Invalidate();
				if (item != null)
					SetCommandData(item);
				OnSelectedIndexChanged(EventArgs.Empty);
			}
		}

		public object SelectedItem
		{
			get { int index = SelectedIndex; return index < 0 ? null : Items[index]; }
			set { SelectedIndex = IndexOfItem(value); }
		}

		public override string Text
		{
			get { return _editable ? _textBox.Text : SelectedItem == null ? "" : GetItemText(SelectedItem); }
			set
			{
				int index = FindStringExact(value);
				if (index >= 0)
					SelectedIndex = index;
				else if (_editable)
					_textBox.Text = value ?? "";
			}
		}

		protected virtual void OnSelectedIndexChanged(EventArgs e)
		{
			SelectedIndexChanged?.Invoke(this, e);
			SelectedItemChanged?.Invoke(this, e);
		}

		public virtual string GetItemText(object item)
		{
			PropertyDescriptor member = item == null || string.IsNullOrEmpty(DisplayMember) ? null : TypeDescriptor.GetProperties(item).Find(DisplayMember, true);
			return item == null ? "" : Convert.ToString(member == null ? item : member.GetValue(item));
		}

		/// <summary>The value of the named property of an item, or null.</summary>
		private static object GetItemProperty(object item, string propertyName)
		{
			if (item == null || string.IsNullOrEmpty(propertyName))
				return null;
			PropertyDescriptor property = TypeDescriptor.GetProperties(item)[propertyName];
			return property == null ? null : property.GetValue(item);
		}

		public int FindStringExact(string text)
		{
			for (int i = 0; i < Items.Count; i++)
			{
				if (string.Equals(GetItemText(Items[i]), text, StringComparison.CurrentCultureIgnoreCase))
					return i;
			}
			return -1;
		}

		private int IndexOfItem(object value)
		{
			if (value == null)
				return -1;
			int index = Items.IndexOf(value);
			if (index >= 0)
				return index;
			for (int i = 0; i < Items.Count; i++)
			{
				// Unlike the WinForms combo box, which matches SelectedItem by Equals alone, an
				// item whose ToString equals the value's ToString also matches here.
				if (Items[i] != null && Items[i].ToString() == value.ToString())
					return i;
			}
			return -1;
		}

		protected override void OnCommandDataChanged(object data)
		{
			int index = IndexOfItem(data);
			if (index >= 0)
				SelectedIndex = index;
			else if (data != null && _editable)
				_textBox.Text = data.ToString();
			else if (data != null)
			{
				// A value that is not among the items shows as it is.
				SelectedIndex = -1;
				Invalidate();
			}
		}

		private void TextBox_TextChanged(object sender, EventArgs e)
		{
			if (_typing)
				AppendCompletion();
			OnTextChanged(e);
		}

		/// <summary>After a typed character at the end, appends the rest of the first custom-source
		/// string that starts with the text, selected, as AutoCompleteMode.Append does.</summary>
		private void AppendCompletion()
		{
			_typing = false;
			string typed = _textBox.Text;
			if ((AutoCompleteMode & AutoCompleteMode.Append) == 0 || AutoCompleteSource != AutoCompleteSource.CustomSource || AutoCompleteCustomSource == null || _textBox.SelectionStart != typed.Length)
				return;
			foreach (string candidate in AutoCompleteCustomSource)
			{
				if (candidate.Length > typed.Length && candidate.StartsWith(typed, StringComparison.CurrentCultureIgnoreCase))
				{
					_textBox.Text = typed + candidate.Substring(typed.Length);
					_textBox.Select(typed.Length, candidate.Length - typed.Length);
					return;
				}
			}
		}

		private void TextBox_KeyDown(object sender, KeyEventArgs e)
		{
			if (e.KeyCode == Keys.Enter)
			{
				int index = FindStringExact(_textBox.Text);
				if (index >= 0)
					SelectedIndex = index;
				else
					SetCommandData(_textBox.Text);
			}
			else if (e.KeyCode == Keys.Down && e.Alt)
			{
				DroppedDown = true;
			}
		}

		private Rectangle ArrowBounds
		{
			get { Rectangle r = EditorBounds; return new Rectangle(r.Right - 16, r.Top, 16, r.Height); }
		}

		protected override void OnLayout(LayoutEventArgs levent)
		{
			base.OnLayout(levent);
			Rectangle r = EditorBounds;
			int height = _textBox.PreferredHeight;
			_textBox.SetBounds(r.Left + 3, r.Top + Math.Max(0, (r.Height - height) / 2), Math.Max(0, r.Width - 22), height);
		}

		protected override void OnMouseDown(MouseEventArgs e)
		{
			base.OnMouseDown(e);
			if (e.Button == MouseButtons.Left && EditorBounds.Contains(e.Location))
				DroppedDown = !DroppedDown;
		}

		private void ShowDropDown()
		{
			_list.Items.Clear();
			_list.ItemHeight = Math.Max(Font.Height + 2, Math.Min(255, ItemHeight));
			foreach (object item in Items)
				_list.Items.Add(item);
			if (SelectedIndex >= 0)
				_list.SelectedIndex = SelectedIndex;
			Rectangle r = EditorBounds;
			int height = Math.Max(ItemHeight, Math.Min(Items.Count, MaxDropDownItems) * _list.ItemHeight) + 4;
			_popup.Size = new Size(Math.Max(Math.Max(r.Width, 120), DropDownWidth), DropDownHeight > 0 ? Math.Min(DropDownHeight, Items.Count * _list.ItemHeight + 4) : height);
			Point location = PointToScreen(new Point(r.Left, r.Bottom));
			_popup.Show(this, location);
		}

		private void List_MouseClick(object sender, MouseEventArgs e)
		{
			int index = _list.IndexFromPoint(e.Location);
			if (index >= 0)
			{
				_popup.Hide();
				SelectedIndex = index;
			}
		}

		private void List_DrawItem(object sender, System.Windows.Forms.DrawItemEventArgs e)
		{
			if (e.Index < 0)
				return;
			bool selected = (e.State & DrawItemState.Selected) != 0;
			OnDrawItem(new DrawComboBoxItemEventArgs(this, e.Graphics, e.Bounds, e.Bounds, e.Index, selected));
		}

		/// <summary>Draws one item of the drop-down list.</summary>
		protected virtual void OnDrawItem(DrawComboBoxItemEventArgs e)
		{
			if (e.IsSelected)
				e.PaintSelectedBackground();
			else
				e.PaintNormalBackground();
			Rectangle bounds = e.Bounds;
			Image image = GetItemProperty(Items[e.ItemIndex], ItemImagePropertyName) as Image;
			if (image != null)
			{
				e.Graphics.DrawImage(image, new Rectangle(bounds.Left + 2, bounds.Top + (bounds.Height - 16) / 2, 16, 16));
				bounds = Rectangle.FromLTRB(bounds.Left + 20, bounds.Top, bounds.Right, bounds.Bottom);
			}
			TextRenderer.DrawText(e.Graphics, GetItemText(Items[e.ItemIndex]), Font, bounds, e.TextColor, TextFormatFlags.VerticalCenter | TextFormatFlags.Left | TextFormatFlags.SingleLine);
		}

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			base.OnPaintForeground(e);
			Rectangle r = EditorBounds;
			r.Width--;
			r.Height--;
			e.Graphics.FillRectangle(Enabled ? SystemBrushes.Window : SystemBrushes.Control, r);
			using (Pen pen = new Pen(Palette.Border))
				e.Graphics.DrawRectangle(pen, r);
			object shown = SelectedItem ?? (Command == null ? null : Command.Data);
			if (!_editable && shown != null)
				TextRenderer.DrawText(e.Graphics, GetItemText(shown), Font, new Rectangle(r.Left + 3, r.Top, r.Width - 20, r.Height), Enabled ? SystemColors.WindowText : SystemColors.GrayText, TextFormatFlags.VerticalCenter | TextFormatFlags.Left | TextFormatFlags.EndEllipsis);
			Rectangle arrow = ArrowBounds;
			int x = arrow.Left + 4, y = arrow.Top + arrow.Height / 2 - 1;
			e.Graphics.FillPolygon(SystemBrushes.ControlText, new[] { new Point(x, y), new Point(x + 7, y), new Point(x + 3, y + 4) });
		}

		protected override void Dispose(bool disposing)
		{
			if (disposing)
				_popup.Dispose();
			base.Dispose(disposing);
		}
	}

	/// <summary>A numeric up-down with a label; its value is the bound command's data.</summary>
	[ToolboxItem(true)]
	public partial class NumericUpDown : InputControlWithLabel, ISupportInitialize
	{
		private readonly System.Windows.Forms.NumericUpDown _editor = new Editor();

		/// <summary>
		/// The editor, whose arrows take the focus when clicked, as in WinForms (Mono's leave it), so
		/// that a binding writes the value back when the focus leaves.
		/// </summary>
		private class Editor : System.Windows.Forms.NumericUpDown
		{
			public override void UpButton()
			{
				Focus();
				base.UpButton();
			}

			public override void DownButton()
			{
				Focus();
				base.DownButton();
			}
		}

		public Image EditorImage { get; set; }
		public Size EditorImageSize { get; set; }

		public NumericUpDown()
		{
			_editor.BorderStyle = BorderStyle.FixedSingle;
			_editor.ValueChanged += Editor_ValueChanged;
			Controls.Add(_editor);
			Size = new Size(120, 22);
		}

		public decimal Value
		{
			get { return _editor.Value; }
			set { _editor.Value = value; }
		}

		public decimal Minimum
		{
			get { return _editor.Minimum; }
			set { _editor.Minimum = value; }
		}

		public decimal Maximum
		{
			get { return _editor.Maximum; }
			set { _editor.Maximum = value; }
		}

		public decimal Increment
		{
			get { return _editor.Increment; }
			set { _editor.Increment = value; }
		}

		public int DecimalPlaces
		{
			get { return _editor.DecimalPlaces; }
			set { _editor.DecimalPlaces = value; }
		}

		public event EventHandler ValueChanged;

		private void Editor_ValueChanged(object sender, EventArgs e)
		{
			SetCommandData(_editor.Value);
			ValueChanged?.Invoke(this, e);
		}

		protected override void OnCommandDataChanged(object data)
		{
			try
			{
				decimal value = Convert.ToDecimal(data);
				// Out-of-range data is ignored here, whereas setting a WinForms NumericUpDown's
				// Value outside Minimum to Maximum throws ArgumentOutOfRangeException.
				if (value >= Minimum && value <= Maximum)
					_editor.Value = value;
			}
			catch (FormatException)
			{
			}
			catch (InvalidCastException)
			{
			}
		}

		protected override void OnLayout(LayoutEventArgs levent)
		{
			base.OnLayout(levent);
			Rectangle r = EditorBounds;
			_editor.SetBounds(r.Left, r.Top + Math.Max(0, (r.Height - _editor.PreferredHeight) / 2), r.Width, _editor.PreferredHeight);
		}

		public void BeginInit()
		{
			_editor.BeginInit();
		}

		public void EndInit()
		{
			_editor.EndInit();
		}
	}
}
