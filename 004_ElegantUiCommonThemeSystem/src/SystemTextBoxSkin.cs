/*
 * Derives a text box's border and editor spacing from system metrics. BorderThickness always
 * equals the 3D border size on every side. EditorAreaSpace is EditorToTextBoxBoundsArea minus that
 * border. Both setters write to the base, which these getters never read.
 */
using System;

using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System {

    [Serializable]
    public class SystemTextBoxSkin : TextBoxSkin {

        #region EditorToTextBoxBoundsArea

        /// <summary>
        /// Distance from the editor to the text box bounds with the border included. It starts as
        /// zero on every side.
        /// </summary>
        private Padding _EditorToTextBoxBoundsArea;
        public Padding EditorToTextBoxBoundsArea {
            get {
                return _EditorToTextBoxBoundsArea;
            }
            set {
                _EditorToTextBoxBoundsArea = value;
            }
        }
        #endregion EditorToTextBoxBoundsArea

        #region BorderThickness

        public override Padding BorderThickness {
            get {
                // Left and right use the 3D border width, and top and bottom use its height.
                Size border3D = SystemInformation.Border3DSize;
                return new Padding(
                    border3D.Width,
                    border3D.Height,
                    border3D.Width,
                    border3D.Height
                );
            }
            set {
                base.BorderThickness = value;
            }
        }
        #endregion BorderThickness

        #region EditorAreaSpace

        public override Padding EditorAreaSpace {
            get {
                // Padding.Subtract works side by side. For example, 3 on every side minus a 2×2
                // border gives 1 on every side, and any value below the border gives a negative
                // side.
                return Padding.Subtract(
                    EditorToTextBoxBoundsArea,
                    BorderThickness
                );
            }
            set {
                base.EditorAreaSpace = value;
            }
        }
        #endregion EditorAreaSpace

    }
}
