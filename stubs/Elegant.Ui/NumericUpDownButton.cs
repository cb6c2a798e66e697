// Stand-in for the Elegant.Ui library (not in the repository): the up and down buttons of a
// numeric up-down and the paint managers that give their look.
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui
{
	public enum NumericUpDownButtonState
	{
		Normal,
		Hovered,
		Pressed,
		Disabled,
	}

	/// <summary>The up or the down button of a numeric up-down.</summary>
	public partial class NumericUpDownButton : Control
	{
		private bool _pressed;

		public NumericUpDownButton(bool isUpButton)
		{
			IsUpButton = isUpButton;
		}

		public bool IsUpButton { get; private set; }

		public override Enum State
		{
			get { return !Enabled ? NumericUpDownButtonState.Disabled : _pressed ? NumericUpDownButtonState.Pressed : Hovered ? NumericUpDownButtonState.Hovered : NumericUpDownButtonState.Normal; }
		}

		protected override void OnMouseDown(MouseEventArgs e)
		{
			_pressed = e.Button == MouseButtons.Left;
			Invalidate();
			base.OnMouseDown(e);
		}

		protected override void OnMouseUp(MouseEventArgs e)
		{
			_pressed = false;
			Invalidate();
			base.OnMouseUp(e);
		}
	}

	/// <summary>The look of a numeric up-down inside a popup menu.</summary>
	public interface IPopupMenuNumericUpDownPaintManager
	{
		int DefaultImageBoxWidth { get; }
		Padding ImageMargin { get; }
		int ImageBoxRightMargin { get; }
		void DrawSelection(Control control, PaintEventArgs e);
		void DrawImageBox(Control control, PaintEventArgs e, Rectangle bounds);
	}
}

namespace Elegant.Ui.CommonFiles
{
	/// <summary>Gives a numeric up-down's margins and paints its buttons with a glyph and an arrow.</summary>
	public abstract partial class NumericUpDownPaintManagerBase
	{
		public virtual Padding GetEditorAreaSpace(InputControlWithLabel control)
		{
			return new Padding(1);
		}

		public virtual Padding GetPadding(System.Windows.Forms.Control control)
		{
			return Padding.Empty;
		}

		protected abstract Glyph GetUpDownButtonGlyph(NumericUpDownButton button);

		protected abstract Image GetUpDownButtonArrow(NumericUpDownButton button);
	}
}
