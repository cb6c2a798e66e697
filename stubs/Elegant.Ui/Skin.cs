// Stand-in for the Elegant.Ui library (not in the repository): skins, which say per control state
// which glyphs paint a control.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	/// <summary>How a control paints in one state: the name of its background glyph.</summary>
	[Serializable]
	public partial class PaintInformation
	{
		public string BackgroundGlyphName { get; set; }
		public virtual Color ForegroundColor { get; set; }
	}

	[Serializable]
	public partial class ToggleButtonPaintInformation : PaintInformation
	{
	}

	[Serializable]
	public partial class PopupMenuButtonPaintInformation : PaintInformation
	{
	}

	[Serializable]
	public partial class PopupMenuToggleButtonPaintInformation : ToggleButtonPaintInformation
	{
	}

	[Serializable]
	public partial class PopupMenuDropDownPaintInformation : PaintInformation
	{
	}

	[Serializable]
	public partial class ComboBoxDropDownListItemPaintInformation : PaintInformation
	{
	}

	/// <summary>The paint informations of a control, one per state.</summary>
	[Serializable]
	public partial class Skin
	{
		private readonly Dictionary<string, PaintInformation> _paintInformations = new Dictionary<string, PaintInformation>();

		public string Name { get; set; }

		public PaintInformation GetPaintInformation(Enum state)
		{
			return GetPaintInformation(state.ToString());
		}

		public PaintInformation GetPaintInformation(string stateName)
		{
			PaintInformation information;
			if (!_paintInformations.TryGetValue(stateName, out information))
			{
				information = CreatePaintInformation();
				_paintInformations[stateName] = information;
			}
			return information;
		}

		/// <summary>Whether a paint information was made for the state.</summary>
		public bool HasPaintInformation(string stateName)
		{
			return _paintInformations.ContainsKey(stateName);
		}

		protected virtual PaintInformation CreatePaintInformation()
		{
			return new PaintInformation();
		}
	}

	/// <summary>The skin of buttons and toggle buttons; it serves both state enums.</summary>
	[Serializable]
	public partial class ButtonSkin : Skin
	{
	}

	/// <summary>The skin of check boxes: the size of the check mark box.</summary>
	[Serializable]
	public partial class CheckBoxSkin : Skin
	{
		private Size _checkSize = new Size(13, 13);

		public virtual Size CheckSize
		{
			get { return _checkSize; }
			set { _checkSize = value; }
		}
	}

	[Serializable]
	public partial class RadioButtonSkin : CheckBoxSkin
	{
	}

	/// <summary>The skin of text boxes and the other input controls: border and editor margins.</summary>
	[Serializable]
	public partial class TextBoxSkin : Skin
	{
		private Padding _borderThickness = new Padding(1);
		private Padding _editorAreaSpace = new Padding(1);

		public virtual Padding BorderThickness
		{
			get { return _borderThickness; }
			set { _borderThickness = value; }
		}

		public virtual Padding EditorAreaSpace
		{
			get { return _editorAreaSpace; }
			set { _editorAreaSpace = value; }
		}
	}

	[Serializable]
	public partial class NumericUpDownSkin : TextBoxSkin
	{
	}

	[Serializable]
	public partial class ComboBoxSkin : TextBoxSkin
	{
		private int _dropDownButtonWidth = 17;

		public int DefaultDropDownButtonWidth
		{
			get { return 17; }
		}

		public virtual int DropDownButtonWidth
		{
			get { return _dropDownButtonWidth; }
			set { _dropDownButtonWidth = value; }
		}

		/// <summary>The drop-down button's width at the screen's scale.</summary>
		public virtual int ScaledDropDownButtonWidth
		{
			get { return ContentScale.ScaleWidth(DropDownButtonWidth); }
		}
	}

	[Serializable]
	public partial class DateTimePickerSkin : ComboBoxSkin
	{
	}

	[Serializable]
	public partial class PopupMenuDropDownSkin : Skin
	{
		private Size _dropDownArrowSize = new Size(9, 9);

		public virtual Size DropDownArrowSize
		{
			get { return _dropDownArrowSize; }
			set { _dropDownArrowSize = value; }
		}
	}

	[Serializable]
	public partial class PopupMenuSeparatorSkin : Skin
	{
		private int _separatorHeight = 3;

		public virtual int SeparatorHeight
		{
			get { return _separatorHeight; }
			set { _separatorHeight = value; }
		}
	}

	/// <summary>The skin of a form frame's top border: the glyphs that mask its rounded corners.</summary>
	[Serializable]
	public partial class FormFrameTopBorderSkin : Skin, IDisposable
	{
		public virtual Glyph TopLeftCornerRegionMaskGlyph
		{
			get { return null; }
		}

		public virtual Glyph TopRightCornerRegionMaskGlyph
		{
			get { return null; }
		}

		public void Dispose()
		{
			Dispose(true);
		}

		protected virtual void Dispose(bool disposing)
		{
		}
	}
}
