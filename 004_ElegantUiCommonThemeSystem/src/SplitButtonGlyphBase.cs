/*
 * Split-button rendering: after base.Render, a themed SplitButton gets a light and a dark vertical
 * line where its button and drop-down parts meet.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public abstract class SplitButtonGlyphBase : ButtonGlyphBase
    {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
        {
            base.Render(control, g, bounds, rtlCorrection);

            // Without visual styles, and for any other control type, only the base rendering is
            // drawn.
            if (!UxThemeUtilities.IsThemed())
            {
                return;
            }

            Elegant.Ui.SplitButton splitButton = control as Elegant.Ui.SplitButton;
            if (splitButton == null)
            {
                return;
            }

            using (Pen pen = new Pen(SystemColors.ControlLightLight))
            {
                Rectangle rect = splitButton.Button.Bounds;
                // Lines run from 4 pixels below the top to Bottom - 5; for a 22-pixel-high client
                // area that is y=4 to y=17.
                g.DrawLine(pen, rect.Right - 1, splitButton.ClientRectangle.Top + 4, rect.Right - 1, splitButton.ClientRectangle.Bottom - 5);
            }

            using (Pen pen = new Pen(SystemColors.ControlDarkDark))
            {
                Rectangle rect = splitButton.DropDown.Bounds;
                g.DrawLine(pen, rect.Left, splitButton.ClientRectangle.Top + 4, rect.Left, splitButton.ClientRectangle.Bottom - 5);
            }
        }
    }
}
