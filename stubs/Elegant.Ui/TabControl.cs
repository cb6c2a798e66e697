// Stand-in for the Elegant.Ui library (not in the repository): the tab control and its pages.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	/// <summary>The side of a tab control its tabs sit on.</summary>
	public enum TabsPlacement
	{
		Top,
		Bottom,
		Left,
		Right,
	}

	public enum TabImageDisplayMode
	{
		Title,
		IconAndTitle,
	}

	public class TabPageChangedEventArgs : PropertyChangedEventArgs<TabPage>
	{
		public TabPageChangedEventArgs(TabPage oldValue, TabPage newValue)
			: base(oldValue, newValue)
		{
		}
	}

	public delegate void TabPageChangedEventHandler(object sender, TabPageChangedEventArgs e);

	/// <summary>The pages of a tab control, kept as its child controls.</summary>
	public class TabPageCollection
	{
		private readonly TabControl _owner;

		internal TabPageCollection(TabControl owner)
		{
			_owner = owner;
		}

		public int Count
		{
			get { return _owner.Controls.Count; }
		}

		public TabPage this[int index]
		{
			get { return (TabPage)_owner.Controls[index]; }
		}

		public void Add(TabPage page)
		{
			_owner.Controls.Add(page);
		}
	}

	/// <summary>
	/// Pages under a strip of tabs; a click on a tab shows its page. The first page added is
	/// selected.
	/// </summary>
	[ToolboxItem(true)]
	public partial class TabControl : Control, ISupportInitialize
	{
		private readonly TabPageCollection _tabPages;
		private readonly List<Rectangle> _tabs = new List<Rectangle>();
		private TabPage _selectedTabPage;

		public TabControl()
		{
			_tabPages = new TabPageCollection(this);
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public TabPageCollection TabPages
		{
			get { return _tabPages; }
		}

		public TabImageDisplayMode TabImageDisplayMode { get; set; }

		public event TabPageChangedEventHandler SelectedTabPageChanged;

		[Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public TabPage SelectedTabPage
		{
			get { return _selectedTabPage; }
			set
			{
				if (_selectedTabPage == value)
					return;
				TabPage old = _selectedTabPage;
				_selectedTabPage = value;
				foreach (TabPage page in Controls)
					page.Visible = page == value;
				PerformLayout();
				Invalidate();
				SelectedTabPageChanged?.Invoke(this, new TabPageChangedEventArgs(old, value));
			}
		}

		private int StripHeight
		{
			get { return TabImageDisplayMode == TabImageDisplayMode.IconAndTitle ? 40 : Font.Height + 10; }
		}

		public void BeginInit()
		{
		}

		public void EndInit()
		{
		}

		protected override void OnControlAdded(ControlEventArgs e)
		{
			base.OnControlAdded(e);
			e.Control.Visible = false;
			e.Control.TextChanged += Page_TextChanged;
			if (_selectedTabPage == null)
				SelectedTabPage = (TabPage)e.Control;
			PerformLayout();
		}

		protected override void OnControlRemoved(ControlEventArgs e)
		{
			e.Control.TextChanged -= Page_TextChanged;
			if (e.Control == _selectedTabPage)
				SelectedTabPage = Controls.Count > 0 ? (TabPage)Controls[0] : null;
			base.OnControlRemoved(e);
		}

		private void Page_TextChanged(object sender, EventArgs e)
		{
			PerformLayout();
			Invalidate();
		}

		protected override void OnLayout(LayoutEventArgs levent)
		{
			base.OnLayout(levent);
			_tabs.Clear();
			int x = 2;
			foreach (TabPage page in Controls)
			{
				Image image = TabImageDisplayMode == TabImageDisplayMode.IconAndTitle ? page.DefaultLargeImage : null;
				int width = TextRenderer.MeasureText(page.Text ?? "", Font).Width + 16 + (image != null ? 36 : 0);
				_tabs.Add(new Rectangle(x, 2, width, StripHeight - 2));
				x += width + 2;
				page.SetBounds(0, StripHeight, Width, Math.Max(0, Height - StripHeight));
			}
		}

		protected override void OnMouseDown(MouseEventArgs e)
		{
			base.OnMouseDown(e);
			int index = _tabs.FindIndex(r => r.Contains(e.Location));
			if (e.Button == MouseButtons.Left && index >= 0 && index < Controls.Count)
				SelectedTabPage = (TabPage)Controls[index];
		}

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			using (Pen border = new Pen(Palette.Border))
			{
				e.Graphics.DrawLine(border, 0, StripHeight - 1, Width, StripHeight - 1);
				for (int i = 0; i < _tabs.Count && i < Controls.Count; i++)
				{
					TabPage page = (TabPage)Controls[i];
					Rectangle r = _tabs[i];
					if (page == _selectedTabPage)
					{
						using (Brush brush = new SolidBrush(Palette.Pressed))
							e.Graphics.FillRectangle(brush, r);
					}
					e.Graphics.DrawRectangle(border, r.Left, r.Top, r.Width - 1, r.Height - 1);
					Image image = TabImageDisplayMode == TabImageDisplayMode.IconAndTitle ? page.DefaultLargeImage : null;
					if (image != null)
					{
						e.Graphics.DrawImage(image, new Rectangle(r.Left + 4, r.Top + (r.Height - 32) / 2, 32, 32));
						r = Rectangle.FromLTRB(r.Left + 36, r.Top, r.Right, r.Bottom);
					}
					TextRenderer.DrawText(e.Graphics, page.Text, Font, r, Palette.Foreground, TextFormatFlags.HorizontalCenter | TextFormatFlags.VerticalCenter);
				}
			}
		}
	}

	/// <summary>A page of a tab control: its title and image show on the tab.</summary>
	public partial class TabPage : Control
	{
	}
}
