/*
 * Tab page glyph for tabs on top, drawn by the base class without rotation.
 */
using System;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class TabPageTopGlyph : TabPageGlyphBase
    {
        protected override TabsPlacement TabsPlacement { get { return Elegant.Ui.TabsPlacement.Top; } }
    }
}
