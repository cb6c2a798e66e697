// Stand-in for the Elegant.Ui library (not in the repository): the split button, a button with a
// drop-down part beside it.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	/// <summary>A button part that executes the command and a narrow drop-down part on its right.</summary>
	[ToolboxItem(true)]
	public partial class SplitButton : Control
	{
		private readonly Button _button = new Button();
		private readonly DropDown _dropDown = new DropDown();

		public SplitButton()
		{
			Controls.Add(_button);
			Controls.Add(_dropDown);
		}

		public Button Button
		{
			get { return _button; }
		}

		public DropDown DropDown
		{
			get { return _dropDown; }
		}

		protected override void OnLayout(LayoutEventArgs levent)
		{
			base.OnLayout(levent);
			int dropDownWidth = Math.Min(14, Width);
			_button.SetBounds(0, 0, Width - dropDownWidth, Height);
			_dropDown.SetBounds(Width - dropDownWidth, 0, dropDownWidth, Height);
		}
	}
}
