/*
 * Tab page glyph for tabs on the left; the base class rotates its upright drawing.
 */
using System;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class TabPageLeftGlyph : TabPageGlyphBase
    {
        protected override TabsPlacement TabsPlacement { get { return Elegant.Ui.TabsPlacement.Left; } }
    }
}
