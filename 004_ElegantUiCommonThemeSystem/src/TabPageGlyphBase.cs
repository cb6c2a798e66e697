/*
 * Draws a tab page body for any tab placement. Render paints the page as if tabs were on top into
 * an off-screen bitmap, rotates or flips that bitmap toward TabsPlacement, and copies it to the
 * target with an optional right-to-left shift. DrawTabPage does the actual painting and is also
 * called by the one-pixel tab-line glyphs.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public abstract class TabPageGlyphBase : Glyph
    {
        /// <summary>
        /// Set by each subclass; decides buffer orientation and the final rotation.
        /// </summary>
        protected abstract TabsPlacement TabsPlacement { get; }

        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
        {
            Size bufferSize;
            if (TabsPlacement == TabsPlacement.Top || TabsPlacement == TabsPlacement.Bottom)
            {
                bufferSize = bounds.Size;
            }
            else
            {
                // Side placements swap width and height so the page is painted upright; 100x300
                // bounds give a 300x100 buffer that the 90-degree rotation turns back into
                // 100x300.
                bufferSize = new Size(bounds.Height, bounds.Width);
            }

            using (Bitmap bufferBmp = new Bitmap(bufferSize.Width, bufferSize.Height))
            {
                using (Graphics bufferGraphics = Graphics.FromImage(bufferBmp))
                {
                    DrawTabPage(control, bufferGraphics, new Rectangle(Point.Empty, bufferSize));
                }

                // DrawTabPage leaves the top edge unbordered. Bottom flips it vertically
                // (Rotate180FlipX equals a vertical flip), Left and Right turn it 90 degrees so
                // the open edge faces the tabs; Top needs no change.
                switch (TabsPlacement)
                {
                    case TabsPlacement.Bottom:
                        bufferBmp.RotateFlip(RotateFlipType.Rotate180FlipX);
                        break;
                    case TabsPlacement.Left:
                        bufferBmp.RotateFlip(RotateFlipType.Rotate90FlipX);
                        break;
                    case TabsPlacement.Right:
                        bufferBmp.RotateFlip(RotateFlipType.Rotate90FlipNone);
                        break;
                }

                if (control.RightToLeft == RightToLeft.Yes)
                {
                    g.TranslateTransform(Control.RtlCorrectionOffset, 0);
                }

                // Copies at pixel size and clips to the bounds, so no scaling happens.
                g.DrawImageUnscaledAndClipped(bufferBmp, bounds);

                if (control.RightToLeft == RightToLeft.Yes)
                {
                    g.TranslateTransform(-Control.RtlCorrectionOffset, 0);
                }
            }
        }

        /// <summary>
        /// Uses the TAB theme handle only to pick between two flat palettes; nothing here calls the
        /// theme drawing API.
        /// </summary>
        public static void DrawTabPage(global::System.Windows.Forms.Control control, Graphics bufferGraphics, Rectangle bufferBounds)
        {
            IntPtr theme = UxThemeHandleCache.GetThemeHandle(control, "TAB");
            if (theme != IntPtr.Zero)
            {
                // One-pixel strips from the tab-line glyphs get a solid fill and no border.
                if (bufferBounds.Height == 1 || bufferBounds.Width == 1)
                {
                    using (Brush brush = new SolidBrush(SystemColors.ControlDark))
                    {
                        bufferGraphics.FillRectangle(brush, bufferBounds);
                    }
                    return;
                }

                // Fill page with window color.
                using (Brush brush = new SolidBrush(SystemColors.Window))
                {
                    bufferGraphics.FillRectangle(brush, bufferBounds);
                }

                // Left, bottom and right edges only; Right - 1 and Bottom - 1 are the last pixel
                // column and row since Right and Bottom are exclusive.
                bufferGraphics.DrawLine(SystemPens.ControlDark, bufferBounds.Left, bufferBounds.Top, bufferBounds.Left, bufferBounds.Bottom - 1);
                bufferGraphics.DrawLine(SystemPens.ControlDark, bufferBounds.Left, bufferBounds.Bottom - 1, bufferBounds.Right - 1, bufferBounds.Bottom - 1);
                bufferGraphics.DrawLine(SystemPens.ControlDark, bufferBounds.Right - 1, bufferBounds.Bottom - 1, bufferBounds.Right - 1, bufferBounds.Top);
            }
            else
            {
                if (bufferBounds.Height == 1 || bufferBounds.Width == 1)
                {
                    bufferGraphics.FillRectangle(SystemBrushes.ControlLightLight, bufferBounds);
                    return;
                }

                // Fill bounds
                using (Brush brush = new SolidBrush(SystemColors.Control))
                {
                    bufferGraphics.FillRectangle(brush, bufferBounds);
                }

                // Classic 3-D look: a light left edge, then an inner ControlDark and outer
                // ControlDarkDark shadow on the right and bottom.
                using (Pen pen = new Pen(SystemColors.ControlLightLight, 1))
                {
                    bufferGraphics.DrawLine(pen, bufferBounds.Left, bufferBounds.Top, bufferBounds.Left, bufferBounds.Bottom - 2);
                }

                using (Pen pen = new Pen(SystemColors.ControlDark, 1))
                {
                    bufferGraphics.DrawLine(pen, bufferBounds.Right - 2, bufferBounds.Top + 1, bufferBounds.Right - 2, bufferBounds.Bottom - 2);
                    bufferGraphics.DrawLine(pen, bufferBounds.Left + 1, bufferBounds.Bottom - 2, bufferBounds.Right - 2, bufferBounds.Bottom - 2);
                }

                using (Pen pen = new Pen(SystemColors.ControlDarkDark, 1))
                {
                    bufferGraphics.DrawLine(pen, bufferBounds.Right - 1, bufferBounds.Top, bufferBounds.Right - 1, bufferBounds.Bottom - 1);
                    bufferGraphics.DrawLine(pen, bufferBounds.Left, bufferBounds.Bottom - 1, bufferBounds.Right - 1, bufferBounds.Bottom - 1);
                }
            }
        }
    }
}
