/*
 * Supplies the hovered state of a vertical scroll bar previous button to
 * VerticalScrollBarPreviousButtonBaseGlyph, picking the theme state by operating system major
 * version.
 */
using System;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System
{
  using ButtonState = global::System.Windows.Forms.ButtonState;
  /// <summary>
  /// Defines the Elegant theme glyph for vertical scrollbar hovered previous button.
  /// </summary>
  [Serializable]
  public class VerticalScrollBarScrollBarHoveredPreviousButtonGlyph : VerticalScrollBarPreviousButtonBaseGlyph
  {
    #region Protected properties

    protected override UxThemeState ThemeState
    {
      get
      {
        // Major version 5 or lower gives SCRBS_HOT; version 6, for example, gives ABS_UPHOVER.
        if( Environment.OSVersion.Version.Major <= 5 )
        {
          return UxThemeState.SCRBS_HOT;
        }
        else
        {
          return UxThemeState.ABS_UPHOVER;
        }
      }
    }

    protected override ButtonState ButtonState
    {
      get
      {
        // The non-themed button stays in the normal state while hovered.
        return ButtonState.Normal;
      }
    }

    #endregion
  }
}
