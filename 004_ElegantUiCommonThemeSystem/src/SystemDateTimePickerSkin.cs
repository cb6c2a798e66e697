/*
 * Date-time picker skin whose metrics come from system 3D border sizes. The editor area is derived
 * from a configurable padding minus those borders. The three overridden getters ignore values
 * stored through their setters.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System {
    [Serializable]
    public class SystemDateTimePickerSkin : DateTimePickerSkin {
        private Padding _EditorToTextBoxBoundsArea;

        public Padding EditorToTextBoxBoundsArea {
            get { return _EditorToTextBoxBoundsArea; }
            set { _EditorToTextBoxBoundsArea =  value; }
        }

        /// <summary>
        /// Left, top and bottom borders use the system 3D border size, and the right side is 0. For
        /// example, a 2x2 Border3DSize gives Padding(2, 2, 0, 2).
        /// </summary>
        public override Padding BorderThickness {
            get {
                Size borderSize = SystemInformation.Border3DSize;
                return new Padding(borderSize.Width, borderSize.Height, 0, borderSize.Height);
            }
            set { base.BorderThickness = value; }
        }

        public override Padding EditorAreaSpace {
            // For example, an EditorToTextBoxBoundsArea of (5, 4, 3, 4) minus a border of (2, 2,
            // 0, 2) gives (3, 2, 3, 2).
            get { return Padding.Subtract(EditorToTextBoxBoundsArea, BorderThickness); }
            set { base.EditorAreaSpace = value; }
        }

        public override int  DropDownButtonWidth {
            // The width adds one system 3D border width to the default, for example a default of
            // 16 plus 2 gives 18.
            get { return base.DefaultDropDownButtonWidth + SystemInformation.Border3DSize.Width; }
            set { base.DropDownButtonWidth = value; }
        }
    }
}
