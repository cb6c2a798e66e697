/*
 * Draws one row of an informativeness report for a single control: the control's text in a left
 * column, a themed bar whose length follows the informativeness level weight, and the level value
 * as text. Row height is fixed from the menu font. The text column width comes from outside
 * through ControlTextWidth, so sibling rows can share one column width. OnPaintForeground splits
 * the row into three rectangles from left to right and hands each to a draw method. Text is drawn
 * through GDI with a font handle that is cached, rebuilt when Font changes and freed in Dispose.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Collections.Generic;

namespace Elegant.Ui.Samples.RibbonUISample.InformativenessIndicator
{
  /// <summary>
  /// Visualizes informativeness of an <see cref="IControl"/>
  /// </summary>
  internal class ControlInformativenessIndicator : Control
  {
    static readonly Padding HistogramMargin = new Padding(5);
    static readonly Padding ControlTextMargin = new Padding(5);

    public readonly IControl Control;
    private int _ControlTextWidth;
    private Font _FontCache;
    /// <summary>
    /// GDI handle made from _FontCache and owned by this control; it is deleted whenever it is
    /// replaced and on dispose.
    /// </summary>
    private IntPtr _NativeFontCache;

    public ControlInformativenessIndicator(IControl control)
    {
      Control = control;
    }

    static int FixedHeight
    {
      get
      {
        // Example: a scaled menu font height of 15 gives 15 + 10 = 25, since Padding(5).Vertical
        // is 10.
        return ContentScale.ScaleHeight(SystemFonts.MenuFont.Height) + ControlTextMargin.Vertical;
      }
    }

    public override Size GetPreferredSize(Size proposedSize)
    {
      // Width 0 leaves the width to the parent's layout; only the height is a real preference.
      return new Size(0, FixedHeight);
    }

    public Size PreferredControlTextSize
    {
      get
      {
        using (var graphics = CreateGraphics())
        {
          SizeF sizeF = graphics.MeasureString(Control.Control.Text, Font);
          var size = new Size(Convert.ToInt32(Math.Ceiling(sizeF.Width)), Convert.ToInt32(Math.Ceiling(sizeF.Height)));
          // The measured size is passed through ScaleSize only when the library's Dpi width
          // differs from this surface's horizontal DPI.
          if (Elegant.Ui.Control.Dpi.Width != graphics.DpiX)
          {
            size = ScaleSize(size);
          }
          // Only the width gets the margin; the raw height is what OnPaintForeground uses to
          // centre the text vertically.
          size.Width += ControlTextMargin.Horizontal;
          return size;
        }
      }
    }

    public int ControlTextWidth
    {
      get
      {
        return _ControlTextWidth;
      }
      set
      {
        _ControlTextWidth = value;
      }
    }

    protected override void OnPaintBackground(PaintEventArgs pevent)
    {
      base.OnPaintBackground(pevent);

      var rectangle = ClientRectangle;
      rectangle.Offset(ControlTextMargin.Left, ControlTextMargin.Top);
      rectangle.Width -= ControlTextMargin.Horizontal;
      rectangle.Height -= ControlTextMargin.Vertical;
      using (var brush = new SolidBrush(Color.FromArgb(30, Color.White)))
      {
        pevent.Graphics.FillRectangle(brush, rectangle);
      }
    }

    protected override void OnPaintForeground(PaintEventArgs e)
    {
      var controlTextRectangle = new Rectangle(ClientRectangle.Left, ClientRectangle.Top, ControlTextWidth, FixedHeight);
      Size preferredControlTextSize = PreferredControlTextSize;
      // Centres the text in the fixed row height, e.g. (25 - 15) / 2 = 5 pixels down.
      controlTextRectangle.Y += ((controlTextRectangle.Height) - preferredControlTextSize.Height) / 2;
      controlTextRectangle.Height = preferredControlTextSize.Height;
      controlTextRectangle.X += ControlTextMargin.Left;
      controlTextRectangle.Width -= ControlTextMargin.Horizontal;

      // The bar area starts just past the text column plus its margin and is 50 pixels wide, so
      // bars in rows with equal ControlTextWidth line up.
      Rectangle histogramRectangle = new Rectangle(controlTextRectangle.Right + HistogramMargin.Left, ClientRectangle.Top + HistogramMargin.Top, 50, ClientRectangle.Height - HistogramMargin.Vertical); ;
      // The level text starts 3 pixels right of the bar area and takes the remaining width less 10
      // for the left and right margins.
      Rectangle informativenessLevelTextRectangle = new Rectangle(histogramRectangle.Right + 3, ClientRectangle.Top + HistogramMargin.Top, ClientRectangle.Width - histogramRectangle.Right - HistogramMargin.Horizontal, ClientRectangle.Height - HistogramMargin.Vertical);
      DrawControlText(e, controlTextRectangle);
      DrawHistogram(e, histogramRectangle);
      DrawInformativenessLevelText(e, informativenessLevelTextRectangle);
    }

    static Dictionary<EmbeddedTheme, TextureGlyph> _HistogramGlyphs = new Dictionary<EmbeddedTheme, TextureGlyph>();

    private void DrawHistogram(PaintEventArgs e, Rectangle rectangle)
    {
      if (Control.Informativeness == null)
      {
        return;
      }

      // Integer scaling, e.g. 50 * 40 / 100 = 20 pixels; a result of zero or less is replaced by
      // 10 so some bar is still drawn.
      int histogramWidth = rectangle.Width * Control.Informativeness.LevelWeight / 100;
      if (histogramWidth <= 0)
      {
        histogramWidth = 10;
      }

      Rectangle r = rectangle;
      r.Width = histogramWidth;

      TextureGlyph glyph;
      // Glyphs are cached per theme in a static dictionary shared by every instance and are loaded
      // from the resource named after the theme plus "ProgressBar".
      if (!_HistogramGlyphs.TryGetValue(RibbonInformativenessIndicator.CurrentTheme, out glyph))
      {
        string name = RibbonInformativenessIndicator.CurrentTheme + "ProgressBar";
        glyph = new TextureGlyph(name, new Padding(2), (Bitmap)Properties.Resources.ResourceManager.GetObject(name));
        _HistogramGlyphs.Add(RibbonInformativenessIndicator.CurrentTheme, glyph);
      }
      glyph.Render(this, e.Graphics, r);
    }

    protected override void Dispose(bool disposing)
    {
      if (disposing)
      {
        _FontCache = null;
      }

      // The handle is unmanaged, so it is released whether or not Dispose was called with
      // disposing set.
      if (_NativeFontCache != IntPtr.Zero)
      {
        WinApi.DeleteObject(_NativeFontCache);
        _NativeFontCache = IntPtr.Zero;
      }
      base.Dispose(disposing);
    }

    public IntPtr NativeFontCache
    {
      get
      {
        // Reference comparison: assigning a new Font object makes a new handle, and the old one is
        // deleted first so it does not leak.
        if (_FontCache != Font)
        {
          _FontCache = Font;
          if (_NativeFontCache != IntPtr.Zero)
          {
            WinApi.DeleteObject(_NativeFontCache);
          }
          _NativeFontCache = Font.ToHfont();
        }
        return _NativeFontCache;
      }
    }

    private void DrawControlText(PaintEventArgs e, Rectangle rectangle)
    {
      // The rectangle goes through RectangleToWindowfulParent before it is passed to the GDI draw
      // call.
      GdiUtilities.DrawText(e.Graphics, RectangleToWindowfulParent((System.Windows.Forms.Control)this, rectangle), NativeFontCache, ForeColor, 0, Control.Control.Text);
    }

    private void DrawInformativenessLevelText(PaintEventArgs e, Rectangle rectangle)
    {
      if (Control.Informativeness == null)
      {
        return;
      }
      GdiUtilities.DrawText(e.Graphics, RectangleToWindowfulParent((System.Windows.Forms.Control)this, rectangle), NativeFontCache, ForeColor, 0x8020, Control.Informativeness.Level.ToString());
    }

    public void UpdateScreenTip()
    {
      // Without informativeness the caption and text are set to null, so no stale tip stays on
      // screen.
      if (Control.Informativeness != null)
      {
        ScreenTip.Caption = string.Format("{0} ({1})", Control.Control.Text, Control.Control.GetType());
        var sb = new System.Text.StringBuilder();
        // Each entry starts with "\n" and AppendLine adds another line break, so a blank line
        // separates the entries.
        sb.AppendLine("\nInformativeness Level: " + Control.Informativeness.Level);
        sb.AppendLine("\nInformativeness Maximum Level: " + Control.Informativeness.MaximumLevel);
        sb.AppendLine("\nInformativeness Minimum Level: " + Control.Informativeness.MinimumLevel);
        ScreenTip.Text = sb.ToString();
      }
      else
      {
        ScreenTip.Caption = null;
        ScreenTip.Text = null;
      }
    }
  }
}
