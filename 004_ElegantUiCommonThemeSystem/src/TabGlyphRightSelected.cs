/*
 * Draws a selected right tab by enlarging the given bounds and passing them to the themed or
 * non-themed painter inherited from TabGlyphRightBase. Both paths widen the rectangle by 2 pixels
 * on each side when the tab's bounds intersect its parent's display rectangle. The themed path
 * adds 2 pixels of height and the non-themed path adds 1.
 */
using System;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System
{
	/// <summary>
	/// Defines the Elegant theme glyph for selected right tab.
	/// </summary>
	[Serializable]
	public class TabGlyphRightSelected : TabGlyphRightBase
	{
		#region Protected properties

		/// <summary>
		/// Gets the tab theme state.
		/// </summary>
		protected override UxThemeState ThemeState
		{
			get
			{
				return UxThemeState.TIS_SELECTED;
			}
		}

		#endregion
		
		#region Protected methods

		protected override void RenderThemed( global::System.Windows.Forms.Control control, IntPtr themeHandle, Graphics g, Rectangle bounds, bool rtlCorrection )
		{
			// Stays false when the control has no parent, so only the height grows.
			bool intersects = false;

			if( control.Parent != null )
			{
				Rectangle parentRect = control.Parent.DisplayRectangle;
				intersects = control.Bounds.IntersectsWith( parentRect );
			}
			
			bounds.Height += 2;
			// With bounds (10, 0, 60, 20) and an intersection, the rectangle passed on becomes (8,
			// 0, 64, 22).
			if( intersects )
			{
				bounds.X -= 2;
				bounds.Width += 4;
			}

			base.RenderThemed( control, themeHandle, g, bounds, rtlCorrection );
		}

		protected override int BottomOverflow
		{
			get
			{
				return 2;
			}
		}

		protected override int LeftOverflow
		{
			get
			{
				return 2;
			}
		}

		protected override int RightOverflow
		{
			get
			{
				return 2;
			}
		}

		protected override void RenderNonThemed( global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection )
		{
			bounds.Height += 1;
			
			if( TabGlyphTopSelected.IntersectsWithParentDisplayRectangle( control ) )
			{
				bounds.X -= 2;
				bounds.Width += 4;
			}

			PaintNonThemedTab( control, true, g, bounds, rtlCorrection, Placement );
		}

		#endregion
	}
}
