/*
 * Numeric up-down skin whose border always follows the system 3D border size and whose editor
 * spacing is a stored padding minus that border.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using Elegant.Ui.Common.Theme;

namespace Elegant.Ui.RibbonTheme.System
{
    [Serializable]
    public class SystemNumericUpDownSkin : NumericUpDownSkin
    {
        /// <summary>
        /// Raw padding that EditorAreaSpace reduces by BorderThickness on every side.
        /// </summary>
        private Padding _EditorToTextBoxBoundsArea;
        public Padding EditorToTextBoxBoundsArea
        {
            get
            {
                return _EditorToTextBoxBoundsArea;
            }
            set
            {
                _EditorToTextBoxBoundsArea = value;
            }
        }

        /// <summary>
        /// The getter ignores any stored value and reports Border3DSize on all four sides; a value
        /// assigned here reaches the base but is not read back by this getter.
        /// </summary>
        public override Padding BorderThickness
        {
            get
            {
                Size border3DThickness = SystemInformation.Border3DSize;

                return new Padding(
                    border3DThickness.Width,
                    border3DThickness.Height,
                    border3DThickness.Width,
                    border3DThickness.Height);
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
                // Example: EditorToTextBoxBoundsArea of 4 on every side with a 2x2 Border3DSize
                // gives an editor space of 2 on every side.
                return Padding.Subtract(this.EditorToTextBoxBoundsArea, this.BorderThickness);
            }
            set
            {
                base.EditorAreaSpace = value;
            }
        }
    }
}
