using System;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System
{
  using ButtonState = global::System.Windows.Forms.ButtonState;
  /// <summary>
  /// Defines the Elegant theme glyph for vertical scrollbar hovered thumb.
  /// </summary>
  [Serializable]
  public class VerticalScrollBarHoveredThumbGlyph : VerticalScrollBarThumbBaseGlyph
  {
    #region Protected properties

    /// <summary>
    /// In classic mode the hovered thumb reuses ButtonState.Normal, so it looks the same as a
    /// normal one.
    /// </summary>
    protected override UxThemeState ThemeState
    {
      get
      {
        return UxThemeState.SCRBS_HOT;
      }
    }

    protected override ButtonState ButtonState
    {
      get
      {
        return ButtonState.Normal;
      }
    }

    #endregion
  }
}
