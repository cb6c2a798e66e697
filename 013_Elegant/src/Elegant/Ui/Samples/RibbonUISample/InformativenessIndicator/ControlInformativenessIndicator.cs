/*
 * Draws one row of a report about a wrapped control's informativeness: the control's text in a
 * left column, a bar showing the level as a percentage, and the level as text. OnPaintForeground
 * splits the client area into these three rectangles and hands each to a drawing helper. The bar
 * glyph is cached per theme in a static dictionary that every instance shares, and the theme comes
 * from RibbonInformativenessIndicator.CurrentTheme. Text is drawn through GDI with a native font
 * handle that is cached and rebuilt when Font changes. UpdateScreenTip copies the same level data
 * into the screen tip.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text;
using System.Windows.Forms;
using System.Drawing;
using System.Drawing.Imaging;
using Elegant.Ui;
using Type = System.Type;
using Color = System.Drawing.Color;
using Font = System.Drawing.Font;
using SystemFonts = System.Drawing.SystemFonts;
using Rectangle = System.Drawing.Rectangle;
using Size = System.Drawing.Size;
using Point = System.Drawing.Point;
using Graphics = System.Drawing.Graphics;
using Label = System.Windows.Forms.Label;
using ComboBox = System.Windows.Forms.ComboBox;
using Button = System.Windows.Forms.Button;
using TextBox = System.Windows.Forms.TextBox;
using Convert = System.Convert;
using Padding = System.Windows.Forms.Padding;
using CheckBox = System.Windows.Forms.CheckBox;
using Image = System.Drawing.Image;
using Bitmap = System.Drawing.Bitmap;
using SizeF = System.Drawing.SizeF;
using PointF = System.Drawing.PointF;
using NumericUpDown = System.Windows.Forms.NumericUpDown;
using ControlStyles = System.Windows.Forms.ControlStyles;
using ColorTranslator = System.Drawing.ColorTranslator;
using Region = System.Drawing.Region;
using ContentAlignment = System.Drawing.ContentAlignment;
using Cursor = System.Windows.Forms.Cursor;
using ErrorProvider = System.Windows.Forms.ErrorProvider;

namespace Elegant.Ui.Samples.RibbonUISample.InformativenessIndicator
{
	internal class ControlInformativenessIndicator : Control
	{
		/// <summary>
		/// Five pixels on each side, so Horizontal and Vertical are each 10.
		/// </summary>
		private static readonly Padding HistogramMargin = new Padding(5);
		private static readonly Padding ControlTextMargin = new Padding(5);

		private int _controlTextWidth;
		/// <summary>
		/// Static, so each theme's bar glyph is built once and reused by every row.
		/// </summary>
		private static readonly Dictionary<EmbeddedTheme, TextureGlyph> HistogramGlyphs = new Dictionary<EmbeddedTheme, TextureGlyph>();

		public readonly Control Control;

		public ControlInformativenessIndicator(Control control)
		{
			Control = control;
		}

		/// <summary>
		/// The row height is one scaled menu-font line plus 10 pixels of vertical text margin.
		/// </summary>
		private static int FixedHeight
		{
			get
			{
				return ContentScale.ScaleHeight(SystemFonts.MenuFont.Height) + ControlTextMargin.Vertical;
			}
		}

		/// <summary>
		/// The width is 0, so only the height is proposed and the parent decides the width.
		/// </summary>
		public override Size GetPreferredSize(Size proposedSize)
		{
			return new Size(0, FixedHeight);
		}

		/// <summary>
		/// The width the wrapped control's text needs in this control's Font, rounded up to whole
		/// pixels, plus the 10-pixel horizontal margin.
		/// </summary>
		public Size PreferredControlTextSize
		{
			get
			{
				Size preferredSize;

				using (Graphics graphics = CreateGraphics())
				{
					SizeF textSize = graphics.MeasureString(Control.Text, Font);
					preferredSize = new Size(Convert.ToInt32(Math.Ceiling(textSize.Width)), Convert.ToInt32(Math.Ceiling(textSize.Height)));

					// The measurement is rescaled only when the drawing surface's DPI differs from
					// the library's DPI.
					if (Elegant.Ui.Control.Dpi.Width != graphics.DpiX)
					{
						preferredSize = ScaleSize(preferredSize);
					}

					preferredSize.Width += ControlTextMargin.Horizontal;
				}

				return preferredSize;
			}
		}

		/// <summary>
		/// The width of the text column, which locates the bar; it is not computed here, so it
		/// stays 0 until assigned.
		/// </summary>
		public int ControlTextWidth
		{
			get { return _controlTextWidth; }
			set { _controlTextWidth = value; }
		}

		protected override void PaintBackground(PaintEventArgs e)
		{
			base.PaintBackground(e);

			// The translucent white fill (alpha 30) is inset 5 pixels on every side of the client
			// area.
			var rectangle = ClientRectangle;
			rectangle.Offset(ControlTextMargin.Left, ControlTextMargin.Top);
			rectangle.Width -= ControlTextMargin.Horizontal;
			rectangle.Height -= ControlTextMargin.Vertical;
			using (var brush = new SolidBrush(Color.FromArgb(30, Color.White)))
			{
				e.Graphics.FillRectangle(brush, rectangle);
			}
		}

		protected override void OnPaintForeground(PaintEventArgs e)
		{
			var rectangle = ClientRectangle;
			var controlTextRectangle = new Rectangle(new Point(rectangle.Left, ClientRectangle.Top), new Size(ControlTextWidth, FixedHeight));
			var preferredControlTextSize = PreferredControlTextSize;
			// Centers the text vertically in the fixed row, e.g. height 30 and text height 16 move
			// it down (30-16)/2 = 7 pixels.
			controlTextRectangle.Y += (controlTextRectangle.Height - preferredControlTextSize.Height) / 2;
			controlTextRectangle.Height = preferredControlTextSize.Height;
			controlTextRectangle.X += ControlTextMargin.Left;
			controlTextRectangle.Width -= ControlTextMargin.Horizontal;

			// The bar area is 50 pixels wide and starts 5 pixels after the text column, inset 5
			// pixels from the top and bottom.
			var histogramRectangle = new Rectangle(controlTextRectangle.Right + HistogramMargin.Left, ClientRectangle.Top + HistogramMargin.Top, 50, ClientRectangle.Height - HistogramMargin.Vertical);
			// The level text starts 3 pixels after the bar and takes the remaining width less 10
			// pixels.
			var informativenessLevelTextRectangle = new Rectangle(histogramRectangle.Right + 3, ClientRectangle.Top + HistogramMargin.Top, ClientRectangle.Width - histogramRectangle.Right - HistogramMargin.Horizontal, ClientRectangle.Height - HistogramMargin.Vertical);
			
			DrawControlText(e, controlTextRectangle);
			DrawHistogram(e, histogramRectangle);
			DrawInformativenessLevelText(e, informativenessLevelTextRectangle);
	    }

        private void DrawHistogram(PaintEventArgs e, Rectangle rectangle)
        {
            if (Control.Informativeness == null)
            {
                return;
            }

            var levelWeight = Control.Informativeness.LevelWeight;
            // LevelWeight is treated as a percentage of the 50-pixel area, with integer division:
            // a weight of 40 gives 50*40/100 = 20 pixels.
            var levelWidth = rectangle.Width*levelWeight/100;
            // A zero or negative width is raised to 10 pixels, so a low level still shows a short
            // bar.
            if (levelWidth<=0)
            {
                levelWidth = 10;
            }
            var informativenessRectangle = rectangle;
            informativenessRectangle.Width = levelWidth;

            TextureGlyph informativenessHistogramGlyph;
            if (!HistogramGlyphs.TryGetValue(RibbonInformativenessIndicator.CurrentTheme, out informativenessHistogramGlyph))
            {
                var informativenessHistogramResourceName = "";
                // Themes whose name contains "Office2013" reuse the Office2010Black bar image, and
                // all other themes look up "<theme>ProgressBar" in the resources.
                if (RibbonInformativenessIndicator.CurrentTheme.ToString().Contains("Office2013"))
                {
                    informativenessHistogramResourceName = "Office2010BlackProgressBar";
                }
                else
                {
                    informativenessHistogramResourceName = RibbonInformativenessIndicator.CurrentTheme + "ProgressBar";
                }
                informativenessHistogramGlyph = new TextureGlyph(informativenessHistogramResourceName,
                                                                     new Padding(2),
                                                                     (Bitmap) Properties.Resources.ResourceManager.
                                                                                  GetObject(
                                                                                      informativenessHistogramResourceName));
                HistogramGlyphs.Add(RibbonInformativenessIndicator.CurrentTheme,
                                    informativenessHistogramGlyph);
            }
            informativenessHistogramGlyph.Render(this, e.Graphics, informativenessRectangle);
        }
	    /// <summary>
	    /// The managed Font reference is only dropped when disposing is true, but the native font
	    /// handle is freed on every call because it is an unmanaged GDI object.
	    /// </summary>
	    protected override void Dispose(bool disposing)
	    {
	        if (disposing)
	        {
                _fontCache = null;
	        }

            if (_nativeFontCache!=IntPtr.Zero)
            {
                WinApi.DeleteObject(_nativeFontCache);
                _nativeFontCache = IntPtr.Zero;
            }
	        base.Dispose(disposing);
	    }

	    private Font _fontCache = null;
        private IntPtr _nativeFontCache = IntPtr.Zero;
		/// <summary>
		/// Creates a GDI font handle from Font on first use, and again whenever Font is a different
		/// object, deleting the old handle first so handles do not pile up.
		/// </summary>
		public IntPtr NativeFontCache
		{
            get
            {
                if (!ReferenceEquals(_fontCache, Font))
                {
                    _fontCache = Font;

                    if (_nativeFontCache!=IntPtr.Zero)
                    {
                        WinApi.DeleteObject(_nativeFontCache);
                    }

                    _nativeFontCache = Font.ToHfont();
                }

                return _nativeFontCache;
            }
        }

	    private void DrawControlText(PaintEventArgs e, Rectangle rectangle)
	    {
           // The rectangle is converted with RectangleToWindowfulParent before the GDI call, which
           // expects coordinates in that window's space.
           GdiUtilities.DrawText(e.Graphics, RectangleToWindowfulParent(this, rectangle), NativeFontCache, ForeColor, TextFormatFlags.Default, Control.Text);
	    }

        private void DrawInformativenessLevelText(PaintEventArgs e, Rectangle rectangle)
	    {
	        if (Control.Informativeness == null)
	        {
	            return;
	        }
            // Single line with an end ellipsis, so a long level name is cut off inside its column.
            GdiUtilities.DrawText(e.Graphics, RectangleToWindowfulParent(this, rectangle), NativeFontCache, ForeColor, TextFormatFlags.SingleLine | TextFormatFlags.EndEllipsis, Control.Informativeness.Level.ToString());
	    }

	    /// <summary>
	    /// Fills the caption with the text and runtime type name, and the body with level, maximum
	    /// and minimum; each line starts with "\n", so AppendLine leaves a blank line between
	    /// entries. Without informativeness data, both are cleared.
	    /// </summary>
	    public void UpdateScreenTip()
	    {
	        if (Control.Informativeness!=null)
	        {
	            ScreenTip.Caption = string.Format("{0} ({1})", Control.Text,Control.GetType());
                var informativeness = new StringBuilder();
                informativeness.AppendLine("\nInformativeness Level: " + Control.Informativeness.Level);
                informativeness.AppendLine("\nInformativeness Maximum Level: " + Control.Informativeness.MaximumLevel);
                informativeness.AppendLine("\nInformativeness Minimum Level: " + Control.Informativeness.MinimumLevel);
                ScreenTip.Text = informativeness.ToString();
	        }
	        else
	        {
                ScreenTip.Caption = null;
                ScreenTip.Text = null;
	        }
	    }
	}
}
