using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System
{
  /// <summary>
  /// System theme horizontal scroll bar previous hovered track glyph.  
  /// </summary>
  [Serializable]
  public class HorizontalScrollBarPreviousHoveredTrackGlyph : Glyph
  {
    /// <summary>
    /// Renders glyph to graphics.
    /// </summary>
    /// <param name="control">Parent control.</param>
    /// <param name="g">Target graphics.</param>
    /// <param name="bounds">Target graphics bounds.</param>
    /// <param name="rtlCorrection">Indicates helper method to be used (indicates if Control.Right values will be
    /// true for Right-To-Left (RTL)).</param>
    public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
    {
      // Lower track with the HOT state paints the hovered previous-side track of a horizontal
      // scroll bar.
      IntPtr theme = UxThemeHandleCache.GetThemeHandle(control, "SCROLLBAR");
      if (theme != IntPtr.Zero)
        UxThemeUtilities.DrawThemeBackground(theme, g,
          Convert.ToInt32(UxThemePart.SBP_LOWERTRACKHORZ),
          Convert.ToInt32(UxThemeState.SCRBS_HOT),
          Control.RectangleToWindowfulParent(control, bounds));
      else
        RenderNonThemed(g, bounds);
    }

    #region Private

    /// <summary>
    /// The classic fallback fills with a blend of ControlLight and ControlLightLight; the brush is
    /// disposed after use.
    /// </summary>
    protected void RenderNonThemed(Graphics g, Rectangle bounds)
    {
      Color fromColor = SystemColors.ControlLight;
      Color toColor = SystemColors.ControlLightLight;
      using (Brush brush = GraphicsUtilities.GetBlendedBrush(fromColor, toColor))
        g.FillRectangle(brush, bounds);
    }
    #endregion
  }
}
