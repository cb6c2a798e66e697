/*
 * Tab page glyph for tabs on the right, turned 90 degrees clockwise by the base class.
 */
using System;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class TabPageRightGlyph : TabPageGlyphBase
    {
        protected override TabsPlacement TabsPlacement { get { return Elegant.Ui.TabsPlacement.Right; } }
    }
}
