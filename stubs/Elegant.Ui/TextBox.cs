// Stand-in for the Elegant.Ui library (not in the repository): the text box.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	public enum TextBoxState
	{
		Normal,
		Hovered,
		Focused,
		Disabled,
	}

	/// <summary>A text box with a label; the text, committed by Enter or by leaving the box, is the bound command's data; the editor's keys raise its key events.</summary>
	[ToolboxItem(true)]
	public partial class TextBox : InputControlWithLabel
	{
		private readonly System.Windows.Forms.TextBox _editor = new System.Windows.Forms.TextBox();

		public TextBox()
		{
			_editor.BorderStyle = BorderStyle.FixedSingle;
			_editor.TextChanged += (sender, e) => OnTextChanged(e);
			_editor.KeyDown += Editor_KeyDown;
			_editor.Validated += (sender, e) => SetCommandData(_editor.Text);
			Controls.Add(_editor);
			Size = new Size(120, 22);
		}

		public override string Text
		{
			get { return _editor.Text; }
			set { _editor.Text = value ?? ""; }
		}

		/// <summary>Whether the text runs over several lines; the editor then takes the control's height.</summary>
		public bool Multiline
		{
			get { return _editor.Multiline; }
			set
			{
				_editor.Multiline = value;
				_editor.ScrollBars = value ? ScrollBars.Both : ScrollBars.None;
				PerformLayout();
			}
		}

		public bool WordWrap
		{
			get { return _editor.WordWrap; }
			set { _editor.WordWrap = value; }
		}

		public int TextLength
		{
			get { return _editor.TextLength; }
		}

		public void Select(int start, int length)
		{
			_editor.Select(start, length);
		}

		public void ScrollToCaret()
		{
			_editor.ScrollToCaret();
		}

		private void Editor_KeyDown(object sender, KeyEventArgs e)
		{
			if (e.KeyCode == Keys.Enter)
				SetCommandData(_editor.Text);
			// The editor's keys are the text box's own.
			OnKeyDown(e);
		}

		protected override void OnCommandDataChanged(object data)
		{
			_editor.Text = data == null ? "" : data.ToString();
		}

		protected override void OnLayout(LayoutEventArgs levent)
		{
			base.OnLayout(levent);
			Rectangle r = EditorBounds;
			if (Multiline)
				_editor.Bounds = r;
			else
				_editor.SetBounds(r.Left, r.Top + Math.Max(0, (r.Height - _editor.PreferredHeight) / 2), r.Width, _editor.PreferredHeight);
		}
	}
}
