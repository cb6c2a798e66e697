using System;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System
{
  /// <summary>
  /// Defines the Elegant theme glyph for vertical scrollbar thumb gripper in normal state.
  /// </summary>
  [Serializable]
  public class VerticalScrollBarNormalThumbGripperGlyph : Glyph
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
      // Without a theme nothing is drawn, because classic mode has no gripper.
      IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle( control, "SCROLLBAR" );
      if( themeHandle != IntPtr.Zero )
      {
        UxThemeUtilities.DrawThemeBackground( themeHandle, g,
          Convert.ToInt32( UxThemePart.SBP_GRIPPERVERT ), Convert.ToInt32( UxThemeState.SCRBS_NORMAL ),
          Control.RectangleToWindowfulParent( control, bounds ) );
      }
    }

    #endregion
  }
}
