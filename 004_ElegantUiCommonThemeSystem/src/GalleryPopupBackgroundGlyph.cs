/*
 * Defines serializable glyphs that paint system-look menus, title bar buttons, scroll bars, tabs,
 * check boxes, status bar parts and a form frame edge. Many Render methods fetch a cached uxtheme
 * handle for a theme class such as SCROLLBAR, MENU or TOOLBAR. When the handle is non-zero, they
 * draw a fixed part and state into bounds converted by Control.RectangleToWindowfulParent. When it
 * is zero, they fall back to RenderNonThemed, which paints with ControlPaint, the WinForms
 * renderers or system colors. Several fallbacks shift the Graphics by Control.RtlCorrectionOffset
 * for right-to-left controls and undo the shift afterwards. Some classes only supply state values
 * to base glyph classes, two paint-information classes compute their text color from whether a
 * MENU theme exists, and two glyphs center a resource bitmap.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System
{
  using ButtonState = global::System.Windows.Forms.ButtonState;
  [Serializable]
  public class GalleryPopupBackgroundGlyph : Glyph
  {
    public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
    {
      IntPtr theme = UxThemeHandleCache.GetThemeHandle(control, "MENU");
      if (theme != IntPtr.Zero)
      {
        // The background is drawn first and the borders second, both with state 0, so the border
        // part lands on top of the filled background.
        UxThemeUtilities.DrawThemeBackground(theme, g,
          Convert.ToInt32(UxThemePart.MENU_POPUPBACKGROUND),
          0,
          Control.RectangleToWindowfulParent(control, bounds));
        UxThemeUtilities.DrawThemeBackground(theme, g,
          Convert.ToInt32(UxThemePart.MENU_POPUPBORDERS),
          0,
          Control.RectangleToWindowfulParent(control, bounds));
      }
      else
        RenderNonThemed(control, g, bounds);
    }

    /// <summary>
    /// Render calls this when the MENU handle is zero. If UxThemeUtilities.IsThemed still reports
    /// true, it draws a flat Window-colored panel with a one-pixel ControlDark outline; otherwise
    /// it draws a raised 3D border through Border3DPainter.
    /// </summary>
    protected virtual void RenderNonThemed(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds)
    {
      if (UxThemeUtilities.IsThemed())
      {
        g.FillRectangle(SystemBrushes.Window, bounds);
        Rectangle rectangle = bounds;
        // DrawRectangle with a one-pixel pen covers Width+1 by Height+1 pixels, so shrinking by
        // one keeps the outline inside bounds: for bounds (0,0,100,20) the outline ends at x=99
        // and y=19.
        rectangle.Width--;
        rectangle.Height--;
        g.DrawRectangle(SystemPens.ControlDark, rectangle);
      }
      else
        Border3DPainter.Draw(control, g, bounds, Border3DStyle.Raised);
    }
  }

  [Serializable]
  public class TitleBarMaximizeButtonGlyph : TitleBarButtonGlyphBase
  {
    public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
    {
      // Without visual styles, the button is moved one pixel left before the base glyph draws it;
      // bounds is a struct parameter, so the caller's rectangle is not changed.
      if (!UxThemeUtilities.IsThemed())
        bounds.X -= 1;
      base.Render(control, g, bounds, rtlCorrection);
    }

    /// <summary>
    /// The device-context overload applies the same one-pixel shift, so both drawing paths place
    /// the button at the same spot.
    /// </summary>
    public override void Render(global::System.Windows.Forms.Control control, IntPtr hdc, Rectangle bounds)
    {
      if (!UxThemeUtilities.IsThemed())
        bounds.X -= 1;
      base.Render(control, hdc, bounds);
    }

    protected override CaptionButton CaptionButtonType { get { return CaptionButton.Maximize; } }

    protected override UxThemePart ThemePart { get { return UxThemePart.WP_MAXBUTTON; } }
  }

  [Serializable]
  public class TitleBarCloseButtonGlyph : TitleBarButtonGlyphBase
  {
    /// <summary>
    /// The close button uses the same unthemed one-pixel left shift as the maximize button, in both
    /// overloads.
    /// </summary>
    public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
    {
      if (!UxThemeUtilities.IsThemed())
        bounds.X -= 1;
      base.Render(control, g, bounds, rtlCorrection);
    }

    public override void Render(global::System.Windows.Forms.Control control, IntPtr hdc, Rectangle bounds)
    {
      if (!UxThemeUtilities.IsThemed())
        bounds.X -= 1;
      base.Render(control, hdc, bounds);
    }

    protected override CaptionButton CaptionButtonType { get { return CaptionButton.Close; } }

    protected override UxThemePart ThemePart { get { return UxThemePart.WP_CLOSEBUTTON; } }
  }

  [Serializable]
  public class HorizontalScrollBarPreviousDisabledTrackGlyph : Glyph
  {
    public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
    {
      // Draws the disabled lower track part; without a theme handle, the track is filled with a
      // ControlLight to ControlLightLight blend instead.
      IntPtr theme = UxThemeHandleCache.GetThemeHandle(control, "SCROLLBAR");
      if (theme != IntPtr.Zero)
        UxThemeUtilities.DrawThemeBackground(theme, g,
          Convert.ToInt32(UxThemePart.SBP_LOWERTRACKHORZ),
          Convert.ToInt32(UxThemeState.SCRBS_DISABLED),
          Control.RectangleToWindowfulParent(control, bounds));
      else
        RenderNonThemed(g, bounds);
    }

    protected void RenderNonThemed(Graphics g, Rectangle bounds)
    {
      Color fromColor = SystemColors.ControlLight;
      Color toColor = SystemColors.ControlLightLight;
      // The blended brush is disposed by the using block right after its single fill.
      using (Brush brush = GraphicsUtilities.GetBlendedBrush(fromColor, toColor))
        g.FillRectangle(brush, bounds);
    }
  }

  [Serializable]
  public class HorizontalScrollBarNextDisabledTrackGlyph : Glyph
  {
    public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
    {
      IntPtr theme = UxThemeHandleCache.GetThemeHandle(control, "SCROLLBAR");
      if (theme != IntPtr.Zero)
        UxThemeUtilities.DrawThemeBackground(theme, g,
          Convert.ToInt32(UxThemePart.SBP_UPPERTRACKHORZ),
          Convert.ToInt32(UxThemeState.SCRBS_DISABLED),
          Control.RectangleToWindowfulParent(control, bounds));
      else
      {
        // Right-to-left controls get the Graphics translated by Control.RtlCorrectionOffset before
        // the fallback. The opposite translation afterwards restores the transform, so later
        // drawing on the same Graphics is not offset.
        if (control.RightToLeft == RightToLeft.Yes)
          g.TranslateTransform(Control.RtlCorrectionOffset, 0);
        RenderNonThemed(g, bounds);
        if (control.RightToLeft == RightToLeft.Yes)
          g.TranslateTransform(-Control.RtlCorrectionOffset, 0);
      }
    }

    protected void RenderNonThemed(Graphics g, Rectangle bounds)
    {
      Color fromColor = SystemColors.ControlLight;
      Color toColor = SystemColors.ControlLightLight;
      using (Brush brush = GraphicsUtilities.GetBlendedBrush(fromColor, toColor))
        g.FillRectangle(brush, bounds);
    }
  }

  [Serializable]
  public class HorizontalScrollBarPressedThumbGripperGlyph : Glyph
  {
    public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
    {
      IntPtr theme = UxThemeHandleCache.GetThemeHandle(control, "SCROLLBAR");
      // There is no else branch: with no SCROLLBAR theme handle, this glyph draws nothing.
      if (theme != IntPtr.Zero)
        UxThemeUtilities.DrawThemeBackground(theme, g,
          Convert.ToInt32(UxThemePart.SBP_GRIPPERHORZ),
          Convert.ToInt32(UxThemeState.SCRBS_PRESSED),
          Control.RectangleToWindowfulParent(control, bounds));
    }
  }

  [Serializable]
  public class HorizontalScrollBarNormalPreviousButtonGlyph : Glyph
  {
    public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
    {
      IntPtr theme = UxThemeHandleCache.GetThemeHandle(control, "SCROLLBAR");
      // The themed path draws the left arrow in its normal state; the fallback draws a classic
      // left scroll button.
      if (theme != IntPtr.Zero)
        UxThemeUtilities.DrawThemeBackground(theme, g,
          Convert.ToInt32(UxThemePart.SBP_ARROWBTN),
          Convert.ToInt32(UxThemeState.ABS_LEFTNORMAL),
          Control.RectangleToWindowfulParent(control, bounds));
      else
        RenderNonThemed(g, bounds);
    }

    protected void RenderNonThemed(Graphics g, Rectangle bounds)
    {
      ControlPaint.DrawScrollButton(g, bounds, ScrollButton.Left, ButtonState.Normal);
    }
  }

  [Serializable]
  public class HorizontalScrollBarNormalNextButtonGlyph : Glyph
  {
    public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
    {
      IntPtr theme = UxThemeHandleCache.GetThemeHandle(control, "SCROLLBAR");
      if (theme != IntPtr.Zero)
        UxThemeUtilities.DrawThemeBackground(theme, g,
          Convert.ToInt32(UxThemePart.SBP_ARROWBTN),
          Convert.ToInt32(UxThemeState.ABS_RIGHTNORMAL),
          Control.RectangleToWindowfulParent(control, bounds));
      else
      {
        // The same right-to-left translate-and-restore pattern as the next-track glyph wraps the
        // classic right button.
        if (control.RightToLeft == RightToLeft.Yes)
          g.TranslateTransform(Control.RtlCorrectionOffset, 0);
        RenderNonThemed(g, bounds);
        if (control.RightToLeft == RightToLeft.Yes)
          g.TranslateTransform(-Control.RtlCorrectionOffset, 0);
      }
    }

    protected void RenderNonThemed(Graphics g, Rectangle bounds)
    {
      ControlPaint.DrawScrollButton(g, bounds, ScrollButton.Right, ButtonState.Normal);
    }
  }

  [Serializable]
  public class HorizontalScrollBarDisabledNextButtonGlyph : Glyph
  {
    public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
    {
      IntPtr theme = UxThemeHandleCache.GetThemeHandle(control, "SCROLLBAR");
      // ABS_RIGHTDISABLED is used when themed; unthemed, ButtonState.Inactive draws the greyed
      // classic right arrow, inside the right-to-left shift.
      if (theme != IntPtr.Zero)
        UxThemeUtilities.DrawThemeBackground(theme, g,
          Convert.ToInt32(UxThemePart.SBP_ARROWBTN),
          Convert.ToInt32(UxThemeState.ABS_RIGHTDISABLED),
          Control.RectangleToWindowfulParent(control, bounds));
      else
      {
        if (control.RightToLeft == RightToLeft.Yes)
          g.TranslateTransform(Control.RtlCorrectionOffset, 0);
        RenderNonThemed(g, bounds);
        if (control.RightToLeft == RightToLeft.Yes)
          g.TranslateTransform(-Control.RtlCorrectionOffset, 0);
      }
    }

    protected void RenderNonThemed(Graphics g, Rectangle bounds)
    {
      ControlPaint.DrawScrollButton(g, bounds, ScrollButton.Right, ButtonState.Inactive);
    }
  }

  [Serializable]
  public class VerticalScrollBarNormalPreviousButtonGlyph : VerticalScrollBarPreviousButtonBaseGlyph
  {
    /// <summary>
    /// This glyph only overrides its base class's two state properties: the theme state for styled
    /// drawing and the classic button state.
    /// </summary>
    protected override UxThemeState ThemeState { get { return UxThemeState.ABS_UPNORMAL; } }

    protected override ButtonState ButtonState { get { return ButtonState.Normal; } }
  }

  [Serializable]
  public class VerticalScrollBarDisabledNextButtonGlyph : VerticalScrollBarNextButtonBaseGlyph
  {
    /// <summary>
    /// As with the other vertical button glyphs, only the two states are supplied, here the
    /// disabled down arrow and an inactive classic button.
    /// </summary>
    protected override UxThemeState ThemeState { get { return UxThemeState.ABS_DOWNDISABLED; } }

    protected override ButtonState ButtonState { get { return ButtonState.Inactive; } }
  }

  [Serializable]
  public class TabLineToolBarBottomGlyph : Glyph
  {
    public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
    {
      // Paints a plain Control-colored fill and does no theme lookup.
      g.FillRectangle(SystemBrushes.Control, bounds);
    }
  }

  [Serializable]
  public class HorizontalScrollBarScrollBarHoveredPreviousButtonGlyph : Glyph
  {
    public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
    {
      IntPtr theme = UxThemeHandleCache.GetThemeHandle(control, "SCROLLBAR");
      if (theme != IntPtr.Zero)
      {
        UxThemeState themeScrollBarState;
        // Major version 5 or lower (Windows XP and earlier) gets ABS_LEFTHOT; later versions get
        // ABS_LEFTHOVER. For example, version 6.1 has Major 6, so ABS_LEFTHOVER is chosen.
        if (Environment.OSVersion.Version.Major <= 5)
          themeScrollBarState = UxThemeState.ABS_LEFTHOT;
        else
          themeScrollBarState = UxThemeState.ABS_LEFTHOVER;

        UxThemeUtilities.DrawThemeBackground(theme, g,
          Convert.ToInt32(UxThemePart.SBP_ARROWBTN),
          Convert.ToInt32(themeScrollBarState),
          Control.RectangleToWindowfulParent(control, bounds));
      }
      else
        RenderNonThemed(g, bounds);
    }

    /// <summary>
    /// The unthemed fallback draws a normal left button, so hover is not shown without visual
    /// styles.
    /// </summary>
    protected void RenderNonThemed(Graphics g, Rectangle bounds)
    {
      ControlPaint.DrawScrollButton(g, bounds, ScrollButton.Left, ButtonState.Normal);
    }
  }

  [Serializable]
  public class PopupMenuToggleButtonPressedImageDecorationDisabledGlyph : Glyph
  {
    public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
    {
      IntPtr theme = UxThemeHandleCache.GetThemeHandle(control, "MENU");
      if (theme != IntPtr.Zero)
      {
        // Draws the disabled check background part of the popup menu.
        UxThemeUtilities.DrawThemeBackground(theme, g,
          Convert.ToInt32(UxThemePart.MENU_POPUPCHECKBACKGROUND),
          Convert.ToInt32(UxThemeState.MCB_DISABLED),
          Control.RectangleToWindowfulParent(control, bounds));
      }
      else
        RenderNonThemed(g, bounds);
    }

    /// <summary>
    /// The fallback is a ControlLight fill with a ControlDark outline, shrunk by one pixel in each
    /// direction for the same reason as the gallery popup fallback.
    /// </summary>
    protected virtual void RenderNonThemed(Graphics g, Rectangle bounds)
    {
      g.FillRectangle(SystemBrushes.ControlLight, bounds);
      Rectangle rectangle = bounds;
      rectangle.Width--;
      rectangle.Height--;
      g.DrawRectangle(SystemPens.ControlDark, rectangle);
    }
  }

  [Serializable]
  public class PopupMenuSeparatorGlyph : Glyph
  {
    public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
    {
      IntPtr theme = UxThemeHandleCache.GetThemeHandle(control, "MENU");
      // The themed separator uses state 0; the fallback only fills with Control and draws no line.
      if (theme != IntPtr.Zero)
        UxThemeUtilities.DrawThemeBackground(theme, g,
          Convert.ToInt32(UxThemePart.MENU_POPUPSEPARATOR),
          0,
          Control.RectangleToWindowfulParent(control, bounds));
      else
        RenderNonThemed(g, bounds);
    }

    protected virtual void RenderNonThemed(Graphics g, Rectangle bounds)
    {
      g.FillRectangle(SystemBrushes.Control, bounds);
    }
  }

  [Serializable]
  public class PopupMenuSeparatorWithTextGlyph : Glyph
  {
    public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
    {
      // Drawing ignores themes entirely: a Control fill, a dark line on the top row, a light line
      // on the row under it, and a dark line at bounds.Bottom, each running from X to Right.
      g.FillRectangle(SystemBrushes.Control, bounds);
      g.DrawLine(SystemPens.ControlDark, bounds.X, bounds.Y, bounds.Right, bounds.Y);
      g.DrawLine(SystemPens.ControlLight, bounds.X, bounds.Y + 1, bounds.Right, bounds.Y + 1);
      g.DrawLine(SystemPens.ControlDark, bounds.X, bounds.Bottom, bounds.Right, bounds.Bottom);
    }
  }

  [Serializable]
  public class GalleryItemDisabledGlyph : Glyph
  {
    public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
    {
      // The themed path draws a disabled toolbar button part from the TOOLBAR class; the fallback
      // draws an inactive classic button inside the right-to-left shift.
      IntPtr theme = UxThemeHandleCache.GetThemeHandle(control, "TOOLBAR");
      if (theme != IntPtr.Zero)
        UxThemeUtilities.DrawThemeBackground(theme, g,
          Convert.ToInt32(UxThemePart.TP_BUTTON),
          Convert.ToInt32(UxThemeState.TS_DISABLED),
          Control.RectangleToWindowfulParent(control, bounds));
      else
      {
        if (control.RightToLeft == RightToLeft.Yes)
          g.TranslateTransform(Control.RtlCorrectionOffset, 0);
        RenderNonThemed(g, bounds);
        if (control.RightToLeft == RightToLeft.Yes)
          g.TranslateTransform(-Control.RtlCorrectionOffset, 0);
      }
    }

    protected void RenderNonThemed(Graphics g, Rectangle bounds)
    {
      ControlPaint.DrawButton(g, bounds, ButtonState.Inactive);
    }
  }

  [Serializable]
  public class DropDownArrowGlyphDisabled : Glyph
  {
    public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
    {
      // Centers the resource bitmap in bounds after clamping its size to bounds. For example,
      // bounds (10,10,20,16) and a 7x4 bitmap give offsets (6,6) and a destination of (16,16,7,4).
      Bitmap bitmap = Elegant.Ui.Properties.Resources.DropDownArrowDisabled;
      Size size = bitmap.Size;
      // The source rectangle is always the whole bitmap, so smaller bounds scale the image down: a
      // 7-pixel-wide bitmap in 5-pixel-wide bounds gets offset 0 and is squeezed to 5 pixels.
      if (bounds.Width < size.Width)
        size.Width = bounds.Width;
      if (bounds.Height < size.Height)
        size.Height = bounds.Height;
      Size offsetSize = new Size((bounds.Width - size.Width) / 2, (bounds.Height - size.Height) / 2);
      bounds.Offset(offsetSize.Width, offsetSize.Height);
      // After clamping, size never exceeds the original bounds, so these two lines set the
      // destination to exactly the clamped size.
      bounds.Height = size.Height < bounds.Height ? size.Height : bounds.Height;
      bounds.Width = size.Width < bounds.Width ? size.Width : bounds.Width;
      g.DrawImage(bitmap, bounds, 0, 0, bitmap.Width, bitmap.Height, GraphicsUnit.Pixel);
    }
  }

  [Serializable]
  public class ComboBoxDropDownListItemSelectedPaintInformation : ComboBoxDropDownListItemPaintInformation
  {
    /// <summary>
    /// The value is computed on every read, and XmlIgnore keeps it out of XML serialization.
    /// </summary>
    [global::System.Xml.Serialization.XmlIgnore]
    public override Color ForegroundColor
    {
      get
      {
        // A property getter has no control to work with, so the MENU theme handle is looked up
        // through Control.InvisibleDummyWindow. It returns MenuText when a theme exists, otherwise
        // HighlightText.
        IntPtr theme = UxThemeHandleCache.GetThemeHandle(Control.InvisibleDummyWindow, "MENU");
        if (theme != IntPtr.Zero)
          return SystemColors.MenuText;
        else
          return SystemColors.HighlightText;
      }
      set
      {
        base.ForegroundColor = value;
      }
    }
  }

  [Serializable]
  public class CheckBoxGlyphCheckedPressed : CheckBoxGlyphBase
  {
    protected override void RenderNonThemed(Graphics g, Rectangle bounds)
    {
      CheckBoxRenderer.DrawCheckBox(g, bounds.Location,
        global::System.Windows.Forms.VisualStyles.CheckBoxState.CheckedPressed);
    }

    protected override UxThemeState ThemeState { get { return UxThemeState.CBS_CHECKEDPRESSED; } }
  }

  [Serializable]
  public class StatusBarSizeGripperGlyph : Glyph
  {
    public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
    {
      IntPtr theme = UxThemeHandleCache.GetThemeHandle(control, "STATUS");
      if (theme != IntPtr.Zero)
        UxThemeUtilities.DrawThemeBackground(theme, g,
          Convert.ToInt32(UxThemePart.SP_GRIPPER),
          0,
          Control.RectangleToWindowfulParent(control, bounds));
      else
        RenderNonThemed(g, bounds);
    }

    protected void RenderNonThemed(Graphics g, Rectangle bounds)
    {
      ControlPaint.DrawSizeGrip(g, Color.Transparent, bounds);
    }
  }

  [Serializable]
  public class TabGlyphTopNormal : TabGlyphTopBase
  {
    protected override UxThemeState ThemeState { get { return UxThemeState.TIS_NORMAL; } }
  }

  [Serializable]
  public class TabGlyphLeftDisabled : TabGlyphLeftBase
  {
    protected override UxThemeState ThemeState { get { return UxThemeState.TILS_DISABLED; } }
  }

  [Serializable]
  public class SystemPopupMenuButtonSelectedPaintInformation : PopupMenuButtonPaintInformation
  {
    [global::System.Xml.Serialization.XmlIgnore]
    public override Color ForegroundColor
    {
      get
      {
        // The selected popup menu button uses the same dummy-window MENU lookup: MenuText when
        // themed, otherwise HighlightText.
        IntPtr theme = UxThemeHandleCache.GetThemeHandle(Control.InvisibleDummyWindow, "MENU");
        if (theme != IntPtr.Zero)
          return SystemColors.MenuText;
        else
          return SystemColors.HighlightText;
      }
      set
      {
        base.ForegroundColor = value;
      }
    }
  }

  [Serializable]
  public class FormFrameRightBorderGlyph : Glyph
  {
    /// <summary>
    /// Selects the FS_ACTIVE or FS_INACTIVE theme state and the ActiveBorder or InactiveBorder
    /// color; it defaults to true.
    /// </summary>
    public bool Active { get { return _Active; } set { _Active = value; } }
    private bool _Active = true;

    /// <summary>
    /// Only the device-context overload is overridden. A control that is not a FormFrameRightBorder
    /// returns at once, because the bottom border and caption sizes are read from its FormFrame.
    /// </summary>
    public override void Render(global::System.Windows.Forms.Control control, IntPtr hdc, Rectangle bounds)
    {
      FormFrameRightBorder formFrameRightBorder = control as FormFrameRightBorder;
      if (formFrameRightBorder == null)
        return;

      IntPtr theme = UxThemeHandleCache.GetThemeHandle(control, "WINDOW");
      if (theme != IntPtr.Zero)
      {
        WinApi.RECT rectangle = new WinApi.RECT(bounds);
        // Removing the bottom border height ends the right edge above the bottom border.
        rectangle.bottom -= formFrameRightBorder.FormFrame.BottomBorder.Height;
        // When the caption is not part of the non-client area, its height is skipped at the top.
        if (!formFrameRightBorder.FormFrame.Caption.IncludeInNonClientArea)
          rectangle.top += formFrameRightBorder.FormFrame.Caption.Height;
        // The same RECT is passed as both the drawing rectangle and the clip rectangle.
        UxThemeUtilities.DrawThemeBackground(theme, hdc,
          Convert.ToInt32(UxThemePart.WP_FRAMERIGHT),
          Convert.ToInt32((this.Active ?
            UxThemeState.FS_ACTIVE :
            UxThemeState.FS_INACTIVE)), ref rectangle, ref rectangle);
      }
      else
      {
        WinApi.RECT rectangle = new WinApi.RECT(bounds);

        // The GDI brush created here is deleted right after FillRect, because GDI objects are not
        // released automatically.
        IntPtr hbr = WinApi.CreateSolidBrush(GdiUtilities.ColorToRgb(this.Active ?
          SystemColors.ActiveBorder : SystemColors.InactiveBorder));
        WinApi.FillRect(hdc, ref rectangle, hbr);
        WinApi.DeleteObject(hbr);

        WinApi.POINT point = new WinApi.POINT();
        // oldPen keeps the DC's original pen so it can be restored at the end. LineTo excludes its
        // end point, so the first vertical line covers the rows from Bottom-2 up to Top.
        IntPtr oldPen = WinApi.SelectObject(hdc, WinApi.CreatePen(WinApi.PS_SOLID, 0,
          GdiUtilities.ColorToRgb(SystemColors.ControlDarkDark)));
        // The ControlDarkDark pen draws the outer pair: column Right-1 and row Bottom-1.
        WinApi.MoveToEx(hdc, bounds.Right - 1, bounds.Bottom - 2, ref point);
        WinApi.LineTo(hdc, bounds.Right - 1, bounds.Top - 1);
        WinApi.MoveToEx(hdc, bounds.Right, bounds.Bottom - 1, ref point);
        WinApi.LineTo(hdc, bounds.Left - 1, bounds.Bottom - 1);
        // Selecting the new ControlDark pen returns the ControlDarkDark pen, which is deleted at
        // once, so no pen is deleted while it is still selected.
        WinApi.DeleteObject(WinApi.SelectObject(hdc, WinApi.CreatePen(WinApi.PS_SOLID, 0,
          GdiUtilities.ColorToRgb(SystemColors.ControlDark))));
        // The ControlDark pen draws the inner pair one pixel further in: column Right-2 and row
        // Bottom-2.
        WinApi.MoveToEx(hdc, bounds.Right - 2, bounds.Bottom - 3, ref point);
        WinApi.LineTo(hdc, bounds.Right - 2, bounds.Top - 1);
        WinApi.MoveToEx(hdc, bounds.Right - 2, bounds.Bottom - 2, ref point);
        WinApi.LineTo(hdc, bounds.Left - 1, bounds.Bottom - 2);
        // Restoring oldPen returns the ControlDark pen, which is then deleted, leaving the DC with
        // its original pen.
        WinApi.DeleteObject(WinApi.SelectObject(hdc, oldPen));
      }

      // Draw right border sunken 3D effect
      if (FormFrameTitleBarGlyph.Border3DFrame(formFrameRightBorder.FormFrame))
      {
        // The sunken edge is drawn in both the themed and unthemed cases, on a strip
        // Border3DSize.Width wide at the left of bounds and shortened by
        // FixedFrameBorderSize.Height. BF_RIGHT|BF_BOTTOM draws only its right and bottom sides.
        WinApi.RECT rectangle = new WinApi.RECT(bounds);
        rectangle.right = rectangle.left + SystemInformation.Border3DSize.Width;
        rectangle.bottom -= SystemInformation.FixedFrameBorderSize.Height;
        WinApi.DrawEdge(hdc, ref rectangle, WinApi.EDGE_SUNKEN, WinApi.BF_RIGHT | WinApi.BF_BOTTOM);
      }

    }
  }

  [Serializable]
  public class CheckBoxGlyphIndeterminatedPressed : CheckBoxGlyphBase
  {
    protected override void RenderNonThemed(Graphics g, Rectangle bounds)
    {
      // CheckBoxRenderer draws at bounds.Location using its own glyph size, so the width and
      // height of bounds are not used.
      CheckBoxRenderer.DrawCheckBox(g, bounds.Location,
        global::System.Windows.Forms.VisualStyles.CheckBoxState.MixedPressed);
    }

    protected override UxThemeState ThemeState { get { return UxThemeState.CBS_MIXEDPRESSED; } }
  }

  [Serializable]
  public class CalendarLeftArrowGlyphNormal : Glyph
  {
    public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
    {
      // Uses the same centering and size clamping as DropDownArrowGlyphDisabled, with the
      // CalendarLeftArrow resource.
      Bitmap bitmap = Elegant.Ui.Properties.Resources.CalendarLeftArrow;
      Size size = bitmap.Size;
      if (bounds.Width < size.Width)
        size.Width = bounds.Width;
      if (bounds.Height < size.Height)
        size.Height = bounds.Height;
      Size offsetSize = new Size((bounds.Width - size.Width) / 2, (bounds.Height - size.Height) / 2);
      bounds.Offset(offsetSize.Width, offsetSize.Height);
      bounds.Height = size.Height < bounds.Height ? size.Height : bounds.Height;
      bounds.Width = size.Width < bounds.Width ? size.Width : bounds.Width;
      g.DrawImage(bitmap, bounds, 0, 0, bitmap.Width, bitmap.Height, GraphicsUnit.Pixel);
    }
  }
}
