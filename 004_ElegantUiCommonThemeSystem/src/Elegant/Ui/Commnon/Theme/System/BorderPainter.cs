using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

// Disable warning CS1591: Missing XML comment for publicly visible type or member
#pragma warning disable 1591

namespace Elegant.Ui.Commnon.Theme.System
{
  public class BorderPainter
  {
    public static void Draw( global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, Color color, ButtonBorderStyle style )
    {
      // Apply RTL correction
      if( control.RightToLeft == RightToLeft.Yes )
      {
        // The shift is undone after drawing, so the caller's Graphics transform comes back as it
        // was. The two RightToLeft checks must stay identical, or the transform would be left
        // shifted.
        g.TranslateTransform( Control.RtlCorrectionOffset, 0 );
      }

      // If DrawBorder throws, the transform is not reverted, because there is no try/finally.
      ControlPaint.DrawBorder( g, bounds, color, style );

      // Revert RTL correction
      if( control.RightToLeft == RightToLeft.Yes )
      {
        g.TranslateTransform( -Control.RtlCorrectionOffset, 0 );
      }
    }
  }
}
