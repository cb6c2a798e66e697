/*
 * Supplies top-left and top-right corner region masks for a form frame, cut from the active
 * window-caption image of the current visual style. The caption is rendered once into a bitmap and
 * split into a left and a right half, each wrapped in a TextureGlyph. Both halves are cached
 * against the WINDOW theme handle and rebuilt when that handle changes. Without a theme handle,
 * null is returned.
 */
#region Using Directives

using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;
using System.Xml.Serialization;

#endregion Using Directives

namespace Elegant.Ui.Common.Theme.System
{
	[Serializable]
	public class SystemFormFrameTopBorderSkin : FormFrameTopBorderSkin
	{
		#region Fields

		/// <summary>
		/// Theme handle the cached glyphs were built for; a different handle means they are stale.
		/// </summary>
		private IntPtr _WindowThemeHandleCache = IntPtr.Zero;
		private TextureGlyph _LeftRegionMaskGlyph = null;
		private TextureGlyph _RightRegionMaskGlyph = null;

		#endregion Fields

		#region Methods

		private Glyph GetRegionMaskGlyph(bool left) {
			IntPtr windowThemeHandle = UxThemeHandleCache.GetThemeHandle(Control.InvisibleDummyWindow.Handle, "WINDOW");
			if (windowThemeHandle == IntPtr.Zero) {
				return null;
			}
			if (windowThemeHandle == _WindowThemeHandleCache)
				return left ? _LeftRegionMaskGlyph : _RightRegionMaskGlyph;
			// The handle is stored before the rebuild. If the caption size then turns out empty,
			// later calls with the same handle return the null cached glyphs without trying again.
			_WindowThemeHandleCache = windowThemeHandle;
			if (_LeftRegionMaskGlyph != null) {
				_LeftRegionMaskGlyph.Dispose();
				_LeftRegionMaskGlyph = null;
			}
			if (_RightRegionMaskGlyph != null) {
				_RightRegionMaskGlyph.Dispose();
				_RightRegionMaskGlyph = null;
			}
			VisualStyleRenderer renderer = new VisualStyleRenderer(VisualStyleElement.Window.Caption.Active);
			Size captionSize;
			using (Graphics g = Control.InvisibleDummyWindow.CreateGraphics()) {
				captionSize = renderer.GetPartSize(g, ThemeSizeType.True);
			}
			if (captionSize == Size.Empty) {
				return null;
			}
			using (Bitmap bitmap = new Bitmap(captionSize.Width, captionSize.Height)) {
				using (Graphics g = Graphics.FromImage(bitmap)) {
					renderer.DrawBackground(g, new Rectangle(Point.Empty, captionSize));
				}
				{
					// Integer halving gives the left half the smaller share when the width is odd.
					// For a 31-pixel caption the left bitmap is 15 wide and the right is 16, taken
					// from source columns 15..30.
					Bitmap leftBitmap = new Bitmap(captionSize.Width / 2, captionSize.Height);
					using (Graphics g = Graphics.FromImage(leftBitmap)) {
						// Drawing the full caption into the narrower bitmap keeps only its left
						// columns.
						g.DrawImage(bitmap, Point.Empty);
					}
					_LeftRegionMaskGlyph = new TextureGlyph("", Padding.Empty, leftBitmap);
					{
						Bitmap rightBitmap = new Bitmap(captionSize.Width - captionSize.Width / 2, captionSize.Height);
						using (Graphics g = Graphics.FromImage(rightBitmap)) {
							g.DrawImage(bitmap, new Rectangle(Point.Empty, rightBitmap.Size), new Rectangle(captionSize.Width - rightBitmap.Width, 0, rightBitmap.Width, rightBitmap.Height), GraphicsUnit.Pixel);
						}
						_RightRegionMaskGlyph = new TextureGlyph("", Padding.Empty, rightBitmap);
					}
				}
			}
			return left ? _LeftRegionMaskGlyph : _RightRegionMaskGlyph;
		}

		protected override void Dispose(bool disposing) {
			if (disposing) {
				if (_LeftRegionMaskGlyph != null) {
					_LeftRegionMaskGlyph.Dispose();
					_LeftRegionMaskGlyph = null;
				}
				if (_RightRegionMaskGlyph != null) {
					_RightRegionMaskGlyph.Dispose();
					_RightRegionMaskGlyph = null;
				}
			}
			base.Dispose(disposing);
		}

		#endregion Methods

		#region Properties

		public override Glyph TopLeftCornerRegionMaskGlyph {
			get {
				return GetRegionMaskGlyph(true);
			}
		}

		public override Glyph TopRightCornerRegionMaskGlyph {
			get {
				return GetRegionMaskGlyph(false);
			}
		}

		#endregion Properties
	}
}
