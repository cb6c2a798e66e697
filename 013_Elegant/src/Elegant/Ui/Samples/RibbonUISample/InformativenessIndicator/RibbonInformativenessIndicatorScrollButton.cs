/*
 * Scrolls its parent indicator continuously while the pointer rests on the button. Hovering turns
 * on a 50 ms timer, and each tick asks the parent RibbonInformativenessIndicator to change its
 * scroll position by 10 pixels, positive for a top button and negative otherwise. Leaving the
 * button stops the timer. The arrow is drawn from one of two glyphs that are built on first paint
 * and shared by all instances.
 */
using System;
using System.Windows.Forms;

namespace Elegant.Ui.Samples.RibbonUISample.InformativenessIndicator
{
    internal class RibbonInformativenessIndicatorScrollButton : Button
    {
        private const int ScrollStepInPixels = 10;
        private const int FixedHeight = 12;

        public readonly bool IsTop;

        private readonly Timer _hoveringTimer;

        /// <summary>
        /// Static, so every top button shares one glyph and every bottom button shares the other;
        /// each is created on first paint.
        /// </summary>
        private static TextureGlyph _topArrowGlyph;
        private static TextureGlyph _bottomArrowGlyph;

        public RibbonInformativenessIndicatorScrollButton(bool isTop)
        {
            _hoveringTimer = new Timer();
            _hoveringTimer.Interval = 50;
            _hoveringTimer.Tick += this.HoveringTimer_Tick;
            this.SetStyle(ControlStyles.UserMouse, false);
            IsTop = isTop;
        }

        /// <summary>
        /// The parent must be a RibbonInformativenessIndicator or the cast throws; a top button
        /// passes +10 and a bottom button -10.
        /// </summary>
        private void HoveringTimer_Tick(object sender, EventArgs e)
        {
            ((RibbonInformativenessIndicator)this.Parent).IncreaseScrollPosition(ScrollStepInPixels * (IsTop ? 1 : -1));
        }

        protected override void OnHoveredChanged(EventArgs e)
        {
            base.OnHoveredChanged(e);
            _hoveringTimer.Enabled = this.Hovered;
        }

        public override System.Drawing.Size GetPreferredSize(System.Drawing.Size proposedSize)
        {
            // Ignores the proposed size and asks for width 0 and a height of 12 scaled by
            // ContentScale.
            return new System.Drawing.Size(0, ContentScale.ScaleHeight(FixedHeight));
        }

        protected override void OnPaintForeground(PaintEventArgs e)
        {
            TextureGlyph glyph;
            if (IsTop)
            {
                if (_topArrowGlyph == null)
                {
                    _topArrowGlyph = new TextureGlyph("NormalTopScrollButtonArrow", new Padding(0), Properties.Resources.NormalTopScrollButtonArrow);
                }
                glyph = _topArrowGlyph;
            }
            else
            {
                if (_bottomArrowGlyph == null)
                {
                    _bottomArrowGlyph = new TextureGlyph("NormalBottomScrollButtonArrow", new Padding(0), Properties.Resources.NormalBottomScrollButtonArrow);
                }
                glyph = _bottomArrowGlyph;
            }
            glyph.GlyphAlignment = DockStyle.Fill;
            glyph.Render(this, e.Graphics, this.ClientRectangle);
        }
    }
}
