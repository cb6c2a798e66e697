/*
 * Fills bounds with the control color and draws a dark line along the top row, the same whether or
 * not visual styles are on.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

using Elegant.Ui.Externals.WindowsUxTheme;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class StatusBarNotificationsAreaGlyph : Glyph
    {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
        {
            g.FillRectangle(SystemBrushes.Control, bounds);
            g.DrawLine(SystemPens.ControlDark, bounds.X, bounds.Y, bounds.Right, bounds.Y);
        }
    }
}
