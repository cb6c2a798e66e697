/*
 * Base for popup menu check-mark glyphs; subclasses supply only a theme state and a non-themed
 * drawing. For left-to-right controls, Render draws the MP_POPUPCHECK part of the MENU theme
 * directly. For right-to-left controls, it copies the target area into an off-screen 32-bit DIB,
 * draws the themed part there, flips the bitmap horizontally and draws it back, which mirrors the
 * mark. Without a MENU handle it calls the subclass's RenderNonThemed. DesiredSize reports the
 * theme part size, scaled back for high DPI, or the size of the disabled check-mark resource.
 */
using System;

using System.Drawing;
using System.Runtime.InteropServices;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System {

    [Serializable]
    public abstract class PopupMenuToggleButtonPressedMarkImageGlyphBase : Glyph {

        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {

            IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(control, "MENU");
            if (themeHandle != IntPtr.Zero) {

                if (control.RightToLeft != RightToLeft.Yes) {

                    UxThemeUtilities.DrawThemeBackground(
                        themeHandle,
                        g,
                        Convert.ToInt32(UxThemePart.MP_POPUPCHECK),
                        Convert.ToInt32(ThemeState),
                        Control.RectangleToWindowfulParent(
                            control,
                            bounds
                        )
                    );

                } else {

                    WinApi.BITMAPINFO bitmapInfo = new WinApi.BITMAPINFO();

                    // Sets up an uncompressed 32-bit DIB the size of bounds. A positive biHeight
                    // makes its rows run bottom-up.
                    bitmapInfo.biSize = Marshal.SizeOf(bitmapInfo);
                    bitmapInfo.biWidth = bounds.Width;
                    bitmapInfo.biHeight = bounds.Height;
                    bitmapInfo.biPlanes = 1;
                    bitmapInfo.biBitCount = 32;
                    bitmapInfo.biCompression = 0; // BI_RGB
                    bitmapInfo.biSizeImage = bounds.Width * bounds.Height;

                    // The screen DC serves only as the reference DC for CreateDIBSection and
                    // CreateCompatibleDC. The outer finally releases it even if a later step
                    // throws.
                    IntPtr screenHdc = WinApi.GetDC(IntPtr.Zero);
                    try {
                        IntPtr dib;
                        IntPtr bitmapHandle = WinApi.CreateDIBSection(screenHdc, bitmapInfo, 0, out dib, IntPtr.Zero, 0);
                        IntPtr bitmapHdc = WinApi.CreateCompatibleDC(screenHdc);
                        // The previous bitmap is kept so the inner finally can select it back
                        // before the DIB is deleted, because GDI will not delete a bitmap that is
                        // still selected into a DC.
                        IntPtr previousBitmap = WinApi.SelectObject(bitmapHdc, bitmapHandle);
                        try {

                            // The source coordinates in g's HDC come from this mapped rectangle,
                            // while the final DrawImage uses the unmapped bounds.
                            Rectangle controlBounds = Control.RectangleToWindowfulParent(control, bounds);

                            IntPtr hdc = g.GetHdc();
                            // The DIB starts as a copy of the pixels already at the target, so any
                            // partly transparent pixels of the theme part blend over the existing
                            // background.
                            WinApi.BitBlt(
                                bitmapHdc,
                                0,
                                0,
                                controlBounds.Width,
                                controlBounds.Height,
                                hdc,
                                controlBounds.X,
                                controlBounds.Y,
                                unchecked((int)0x80CC0020) // NoMirrorBitmap | SrcCopy
                            );
                            // A rectangle at the DIB's origin with the copied size, so the part
                            // fills the whole off-screen bitmap.
                            WinApi.RECT bitmapBounds = new WinApi.RECT(
                                new Rectangle(
                                    Point.Empty,
                                    controlBounds.Size
                                )
                            );
                            UxThemeUtilities.DrawThemeBackground(
                                themeHandle,
                                bitmapHdc,
                                Convert.ToInt32(UxThemePart.MP_POPUPCHECK),
                                Convert.ToInt32(ThemeState),
                                ref bitmapBounds,
                                ref bitmapBounds
                            );
                            // The HDC is released before g is used again, because GDI+ calls on a
                            // Graphics fail while its HDC is held.
                            g.ReleaseHdc(hdc);
                            using (Bitmap bitmap = Bitmap.FromHbitmap(bitmapHandle)) {
                                // The X flip mirrors the mark for right-to-left layout. The
                                // translation by Control.RtlCorrectionOffset is undone right after
                                // DrawImage, so later drawing on g is not shifted.
                                bitmap.RotateFlip(RotateFlipType.RotateNoneFlipX);
                                g.TranslateTransform(Control.RtlCorrectionOffset, 0);
                                g.DrawImage(bitmap, bounds);
                                g.TranslateTransform(-Control.RtlCorrectionOffset, 0);
                            }

                        } finally {
                            // Cleanup runs in a fixed order: put the old bitmap back, delete the
                            // DIB, then delete the memory DC.
                            WinApi.SelectObject(bitmapHdc, previousBitmap);
                            WinApi.DeleteObject(bitmapHandle);
                            WinApi.DeleteDC(bitmapHdc);
                        }
                    } finally {
                        WinApi.ReleaseDC(IntPtr.Zero, screenHdc);
                    }
                }

            } else {
                RenderNonThemed(g, bounds, control);
            }
        }
        protected abstract void RenderNonThemed(Graphics g, Rectangle bounds, global::System.Windows.Forms.Control control);

        #region DesiredSize

        public override Size DesiredSize {
            get {
                // The size is measured on Control.InvisibleDummyWindow, so it does not depend on
                // any particular menu control.
                IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(Control.InvisibleDummyWindow, "MENU");
                if (themeHandle != IntPtr.Zero) {
                    using (Graphics graphics = Control.InvisibleDummyWindow.CreateGraphics()) {
                        // default(UxThemeState) is the zero state, so the part is measured in that
                        // state whatever ThemeState a subclass returns.
                        Size size = UxThemeUtilities.GetThemePartSize(themeHandle, graphics, UxThemePart.MP_POPUPCHECK, default(UxThemeState));

                        // Above a scale factor of 1 on Windows XP or later, the theme size is
                        // divided back down. For example, a 24×24 part at a factor of 1.5 becomes
                        // 16×16. Math.Round rounds halfway values to the even integer.
                        if (Control.ScaleFactor.Width > 1 && SystemInfo.IsWindowsXPOrHigher) {
                            size.Width = (int)Math.Round(size.Width / Control.ScaleFactor.Width);
                            size.Height = (int)Math.Round(size.Height / Control.ScaleFactor.Height);
                        }

                        return size;
                    }

                } else {
                    // Without a theme, the disabled check-mark bitmap sets the size for both the
                    // normal and the disabled variant.
                    return Properties.Resources.CheckmarkDisabled.Size;
                }
            }
        }
        #endregion DesiredSize

        /// <summary>
        /// The state passed with MP_POPUPCHECK on both the direct and the mirrored draw.
        /// </summary>
        protected abstract UxThemeState ThemeState {
            get;
        }
    }
}
