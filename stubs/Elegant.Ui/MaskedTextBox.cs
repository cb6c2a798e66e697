// Stand-in for the Elegant.Ui library (not in the repository): the text box whose text follows a mask.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	/// <summary>A text box with a label whose input follows its mask.</summary>
	[ToolboxItem(true)]
	public partial class MaskedTextBox : InputControlWithLabel
	{
		private readonly System.Windows.Forms.MaskedTextBox _editor = new System.Windows.Forms.MaskedTextBox();

		public MaskedTextBox()
		{
			_editor.BorderStyle = BorderStyle.FixedSingle;
			_editor.TextChanged += (sender, e) => OnTextChanged(e);
			Controls.Add(_editor);
			Size = new Size(120, 22);
		}

		public override string Text
		{
			get { return _editor.Text; }
			set { _editor.Text = value ?? ""; }
		}

		protected override void OnLayout(LayoutEventArgs levent)
		{
			base.OnLayout(levent);
			Rectangle r = EditorBounds;
			_editor.SetBounds(r.Left, r.Top + Math.Max(0, (r.Height - _editor.PreferredHeight) / 2), r.Width, _editor.PreferredHeight);
		}
	}
}
