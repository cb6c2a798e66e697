/*
 * Derives combo box metrics from system settings: borders from Border3DSize, editor spacing from
 * the stored EditorToTextBoxBoundsArea minus that border, and drop-down width from the default
 * plus one border width.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class SystemComboBoxSkin : ComboBoxSkin
    {
        private Padding _EditorToTextBoxBoundsArea;
        public Padding EditorToTextBoxBoundsArea
        {
            get { return _EditorToTextBoxBoundsArea; }
            set
            {
                _EditorToTextBoxBoundsArea = value;
            }
        }

        public override Padding BorderThickness
        {
            get
            {
                Size size = SystemInformation.Border3DSize;
                // No right border: with a 2x2 Border3DSize this gives Padding(2, 2, 0, 2).
                return new Padding(size.Width, size.Height, 0, size.Height);
            }
            set
            {
                base.BorderThickness = value;
            }
        }

        public override Padding EditorAreaSpace
        {
            get
            {
                // With EditorToTextBoxBoundsArea (3, 3, 1, 3) and that border, the result is (1,
                // 1, 1, 1).
                return Padding.Subtract(EditorToTextBoxBoundsArea, BorderThickness);
            }
            set
            {
                base.EditorAreaSpace = value;
            }
        }

        public override int DropDownButtonWidth
        {
            get
            {
                return DefaultDropDownButtonWidth + SystemInformation.Border3DSize.Width;
            }
            set
            {
                base.DropDownButtonWidth = value;
            }
        }

        public override int ScaledDropDownButtonWidth
        {
            // Only the default width is scaled; the border width is added unscaled.
            get { return ContentScale.ScaleWidth(DefaultDropDownButtonWidth) + SystemInformation.Border3DSize.Width; }
        }
    }
}
