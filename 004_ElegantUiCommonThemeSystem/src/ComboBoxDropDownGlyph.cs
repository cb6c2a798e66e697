using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;
using Elegant.Ui;
using Elegant.Ui.Common.Theme.System;

namespace Elegant.Ui.Common.Theme.System
{
	using ButtonState = global::System.Windows.Forms.ButtonState;
	/// <summary>
	/// Defines the Elegant theme glyph for combobox dropdown button.
	/// </summary>
	[Serializable]
	public class ComboBoxDropDownGlyph : Glyph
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
			// The 3D border inset is applied only in classic mode; themed drawing keeps the full
			// bounds.
			Size border3DSize = UxThemeUtilities.IsThemed() ? Size.Empty : SystemInformation.Border3DSize;

			// Adjust bounds
			if( control.RightToLeft != RightToLeft.Yes )
			{
				// The width is reduced only for left-to-right layout, and in both layouts the
				// height shrinks by the top and bottom border.
				bounds.Width -= border3DSize.Width;
			}
			bounds.Y += border3DSize.Height;
			bounds.Height -= ( 2 * border3DSize.Height );

			// Determine the dropped-down state
			Control elegantControl = (Control)control;
			// A drop-down that is still opening counts as pressed, as well as one that is fully
			// open.
			bool isDroppedDown = elegantControl.State.Equals( DropDownState.Open ) || elegantControl.State.Equals( DropDownState.Dropping );

			// Draw
			IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle( control, "COMBOBOX" );
			if( themeHandle != IntPtr.Zero )
			{
				// Determine the style of the combobox button
				int buttonPart = ( int )UxThemePart.CP_DROPDOWNBUTTONRIGHT;
				
				// If CP_DROPDOWNBUTTONRIGHT is not defined, then use CP_DROPDOWNBUTTON
				if( !VisualStyleRenderer.IsElementDefined( VisualStyleElement.CreateElement( "COMBOBOX", buttonPart, Convert.ToInt32( UxThemeState.CBXS_NORMAL ) ) ) )
				{
					buttonPart = ( int )UxThemePart.CP_DROPDOWNBUTTON;
				}

				// Adjust bounds for CP_DROPDOWNBUTTON
				if( buttonPart == ( int )UxThemePart.CP_DROPDOWNBUTTON )
				{
					// This inset applies only to the older part; the order of checks matters,
					// because the fallback has to be chosen first.
					bounds.Width -= 1;
					bounds.Y += 1;
					bounds.Height -= 2;
				}
				
				// Determine the button state
				UxThemeState state = UxThemeState.CBXS_NORMAL;
				// Priority order: disabled first, then dropped down, then hovered, then normal.
				if( !control.Enabled )
				{
					state = UxThemeState.CBXS_DISABLED;
				}
				else if( isDroppedDown )
				{
					state = UxThemeState.CBXS_PRESSED;
				}
				else if( elegantControl.Hovered )
				{
					state = UxThemeState.CBXS_HOT;
				}

				// Draw background
				UxThemeUtilities.DrawThemeBackground( themeHandle, g,
					Convert.ToInt32( buttonPart ), Convert.ToInt32( state ),
					Control.RectangleToWindowfulParent( control, bounds ) );
				return;
			}
			else
			{
				// Apply RTL correction
				if( control.RightToLeft == RightToLeft.Yes )
				{
					// This shifts by the negative offset first, the opposite of the other glyphs,
					// and the line below reverts it.
					g.TranslateTransform( -Control.RtlCorrectionOffset, 0 );
				}

				// In classic mode a dropped-down button is shown pushed even when the control is
				// disabled.
				ControlPaint.DrawScrollButton( g, bounds, ScrollButton.Down,
					( isDroppedDown ? ButtonState.Pushed : ( control.Enabled ? ButtonState.Normal : ButtonState.Inactive ) ) );

				// Revert RTL correction
				if( control.RightToLeft == RightToLeft.Yes )
				{
					g.TranslateTransform( Control.RtlCorrectionOffset, 0 );
				}
			}
		}

		#endregion
	}
}
