// Stand-in for the Elegant.Ui library (not in the repository): the text box with a label.
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	/// <summary>A text box with a label; its text is the bound command's data, and its editor's keys are its own.</summary>
	public partial class TextBox : InputControlWithLabel
	{
		private readonly System.Windows.Forms.TextBox _editor = new System.Windows.Forms.TextBox();

		public TextBox()
		{
			_editor.BorderStyle = BorderStyle.FixedSingle;
			_editor.TextChanged += Editor_TextChanged;
			_editor.KeyDown += (sender, e) => OnKeyDown(e);
			_editor.KeyPress += (sender, e) => OnKeyPress(e);
			_editor.KeyUp += (sender, e) => OnKeyUp(e);
			Controls.Add(_editor);
			Size = new Size(120, 22);
		}

		public override string Text
		{
			get { return _editor.Text; }
			set { _editor.Text = value; }
		}

		private void Editor_TextChanged(object sender, EventArgs e)
		{
			SetCommandData(_editor.Text);
			OnTextChanged(e);
		}

		protected override void OnCommandDataChanged(object data)
		{
			_editor.Text = data == null ? "" : data.ToString();
		}

		protected override void OnLayout(LayoutEventArgs levent)
		{
			base.OnLayout(levent);
			Rectangle r = EditorBounds;
			_editor.SetBounds(r.Left, r.Top + Math.Max(0, (r.Height - _editor.PreferredHeight) / 2), r.Width, _editor.PreferredHeight);
		}
	}
}
