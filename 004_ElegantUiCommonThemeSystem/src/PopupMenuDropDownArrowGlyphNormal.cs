using System;
using System.Drawing;
using System.Windows.Forms;
using Elegant.Ui;
using Elegant.Ui.Common.Theme.System;

namespace Elegant.Ui.Common.Theme.System
{
	/// <summary>
	/// Defines the Elegant theme glyph for popup menu drop down arrow in normal state.
	/// </summary>
	[Serializable]
	public class PopupMenuDropDownArrowGlyphNormal : Glyph
	{
		#region Public methods

		/// <summary>
		/// Renders the specified glyph.
		/// </summary>
		/// <param name="control">The control to render the glyph.</param>
		/// <param name="g">The graphics of the control.</param>
		/// <param name="bounds">The rect within to render the glyph.</param>
		/// <param name="rtlCorrection">Indicates whether to do right to left correction.</param>
		public override void Render( global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection )
		{
			// The themed arrow is always drawn in its normal state, regardless of focus or open
			// state.
			IntPtr menuTheme = UxThemeHandleCache.GetThemeHandle( control, "MENU" );
			if( menuTheme != IntPtr.Zero )
			{
				UxThemeUtilities.DrawThemeBackground( menuTheme, g,
					Convert.ToInt32( UxThemePart.MENU_POPUPSUBMENU ), Convert.ToInt32( UxThemeState.MSM_NORMAL ),
					Control.RectangleToWindowfulParent( control, bounds ) );
				return;
			}

			RenderNonThemed( g, bounds, control );
		}

		#endregion

		#region Protected methods

		/// <summary>
		/// Performs non-themed rendering.
		/// </summary>
		/// <param name="g">The graphics to use.</param>
		/// <param name="bounds">The bounds to render.</param>
		/// <param name="control">The control.</param>
		protected virtual void RenderNonThemed( Graphics g, Rectangle bounds, global::System.Windows.Forms.Control control )
		{
			// The cast throws if the control is not a DropDown, so classic rendering requires one.
			DropDown parent = (DropDown)control;
			
			// The image is drawn at its own size at the bounds location, not scaled to the bounds.
			// The selected image is used when the control has focus or its popup is open.
			g.DrawImage( 
				( control.Focused || parent.IsPopupOpen ) ? Properties.Resources.PopupMenuDropDownArrowSelected : Properties.Resources.PopupMenuDropDownArrowNormal,
				bounds.Location );
		}

		#endregion
	}
}
