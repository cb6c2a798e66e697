// Stand-in for the Elegant.Ui library (not in the repository): the split button, a button with a
// drop-down part beside it, and the menu button.
using System;
using System.ComponentModel;
using System.Windows.Forms;

namespace Elegant.Ui
{
	/// <summary>
	/// A button part that executes the split button's command and a narrow drop-down part on its
	/// right that opens the popup. The button part shows the split button's text and images.
	/// </summary>
	[ToolboxItem(true)]
	public partial class SplitButton : Control
	{
		private readonly Button _button = new Button();
		private readonly DropDown _dropDown = new DropDown();

		public SplitButton()
		{
			_button.Click += (sender, e) => ExecuteCommand();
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

		public Popup Popup
		{
			get { return _dropDown.Popup; }
			set { _dropDown.Popup = value; }
		}

		public string DropDownKeyTip
		{
			get { return _dropDown.KeyTip; }
			set { _dropDown.KeyTip = value; }
		}

		public ScreenTip ButtonScreenTip
		{
			get { return _button.ScreenTip; }
		}

		public ScreenTip DropDownScreenTip
		{
			get { return _dropDown.ScreenTip; }
		}

		protected override void OnTextChanged(EventArgs e)
		{
			_button.Text = Text;
			base.OnTextChanged(e);
		}

		protected override void OnImagesChanged()
		{
			CopyImages(SmallImages, _button.SmallImages);
			CopyImages(LargeImages, _button.LargeImages);
			base.OnImagesChanged();
		}

		private static void CopyImages(ControlImageCollection from, ControlImageCollection to)
		{
			to.Images.Clear();
			foreach (ControlImage image in from.Images)
				to.Images.Add(image);
		}

		protected override void OnLayout(LayoutEventArgs levent)
		{
			base.OnLayout(levent);
			int dropDownWidth = Math.Min(14, Width);
			_button.SetBounds(0, 0, Width - dropDownWidth, Height);
			_dropDown.SetBounds(Width - dropDownWidth, 0, dropDownWidth, Height);
		}
	}

	/// <summary>A button of a menu.</summary>
	public partial class MenuButton : Button
	{
	}
}
