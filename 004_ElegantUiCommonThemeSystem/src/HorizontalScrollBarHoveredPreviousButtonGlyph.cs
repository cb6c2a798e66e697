using System;
using System.Drawing;
using System.Windows.Forms;
using Elegant.Ui;
using Elegant.Ui.Common.Theme.System;

namespace Elegant.Ui.Common.Theme.System
{
  using ButtonState = global::System.Windows.Forms.ButtonState;
  /// <summary>
  /// Defines the Elegant theme glyph for horizontal scrollbar hovered previous button.
  /// </summary>
  [Serializable]
  public class HorizontalScrollBarHoveredPreviousButtonGlyph : Glyph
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
      // No RTL shift is applied on either path.
      IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle( control, "SCROLLBAR" );
      if( themeHandle != IntPtr.Zero )
      {
        UxThemeUtilities.DrawThemeBackground( themeHandle, g,
          Convert.ToInt32( UxThemePart.SBP_ARROWBTN ), Convert.ToInt32( UxThemeState.LEFT_HOT ),
          Control.RectangleToWindowfulParent( control, bounds ) );
        return;
      }

      RenderNonThemed( g, bounds );
    }

    #endregion

    #region Protected methods

    /// <summary>
    /// Performs non-themed rendering.
    /// </summary>
    /// <param name="g">The graphics to use.</param>
    /// <param name="bounds">The bounds to render.</param>
    protected void RenderNonThemed( Graphics g, Rectangle bounds )
    {
      // The Left arrow direction is fixed, and the hover is drawn as ButtonState.Normal.
      ControlPaint.DrawScrollButton( g, bounds, ScrollButton.Left, ButtonState.Normal );
    }

    #endregion
  }
}
