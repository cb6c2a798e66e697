/*
 * Reports the check box glyph size as measured by CheckBoxRenderer on a Graphics created from
 * Control.InvisibleDummyWindow.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class SystemCheckBoxSkin : CheckBoxSkin
    {
        public override Size CheckSize
        {
            get
            {
                Size checkSize;
                using (Graphics g = Control.InvisibleDummyWindow.CreateGraphics())
                {
                    checkSize = CheckBoxRenderer.GetGlyphSize(g, global::System.Windows.Forms.VisualStyles.CheckBoxState.UncheckedNormal);
                    // When the ScaleFactor width exceeds 1 on Windows XP or later, both sides are
                    // divided by the scale factors and rounded; a 16-pixel glyph at 1.25 becomes
                    // 13.
                    if (Control.ScaleFactor.Width > 1 && SystemInfo.IsWindowsXPOrHigher)
                    {
                        checkSize.Width = (int)Math.Round(checkSize.Width / Control.ScaleFactor.Width);
                        checkSize.Height = (int)Math.Round(checkSize.Height / Control.ScaleFactor.Height);
                    }
                    return checkSize;
                }
            }
            set
            {
            }
        }
    }
}
