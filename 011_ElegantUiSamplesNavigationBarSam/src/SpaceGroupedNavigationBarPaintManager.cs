/*
 * Supplies the space theme for the grouped navigation bar by overriding the base paint manager's
 * visual properties. Group headers, expand buttons and the caption use textures from the project
 * resources. Header text is white and caption text pale blue. The Outlook-style parts, the icon
 * bar, the minimize and close buttons and the minimized-content popup return null. Pressed header
 * states, the bar background and the header upper border line return a shared empty glyph instead.
 */
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Samples.NavigationBarSample
{
    internal class SpaceGroupedNavigationBarPaintManager : GroupedNavigationBarPaintManagerOffice2007ThemeBase
    {
        /// <summary>
        /// The glyphs are static, so each texture is wrapped once and every instance of this
        /// manager shares them. The normal and hovered header textures use identical Padding
        /// values.
        /// </summary>
        private static readonly TextureGlyph _groupHeaderBackgroundNormalGlyph =
            new TextureGlyph(Properties.Resources.SpaceGroupHeaderNormal, new Padding(2, 2, 10, 10));

        private static readonly TextureGlyph _groupHeaderBackgroundHoveredGlyph =
            new TextureGlyph(Properties.Resources.SpaceGroupHeaderHovered, new Padding(2, 2, 10, 10));

        /// <summary>
        /// A shared glyph built with no image, which several overrides return in place of null.
        /// </summary>
        private static readonly TextureGlyph _emptyGlyph = new TextureGlyph();

        /// <summary>
        /// Unlike the header and caption textures, the expand button textures pass DockStyle.Fill
        /// together with zero padding.
        /// </summary>
        private static readonly TextureGlyph ExpandButtonCollapsedGlyph =
            new TextureGlyph(Properties.Resources.SpaceExpandButtonCollapsed, new Padding(), DockStyle.Fill);

        private static readonly TextureGlyph ExpandButtonExpandedGlyph =
            new TextureGlyph(Properties.Resources.SpaceExpandButtonExpanded, new Padding(), DockStyle.Fill);

        /// <summary>
        /// Only the bottom edge of the caption texture gets padding, 2 pixels.
        /// </summary>
        private static readonly TextureGlyph _captionBackgroundNormalGlyph =
            new TextureGlyph(Properties.Resources.SpaceCaption, new Padding(0, 0, 0, 2));

        private static readonly TextureGlyph _navigationBarBackgroundGlyph =
            new TextureGlyph(Properties.Resources.SpaceNavigationBarBackground, new Padding(0));

        protected override Color CaptionTextColor
        {
            get
            {
                // Fully opaque, with red 214, green 217 and blue 255, a pale blue.
                return Color.FromArgb(255, 214, 217, 255);
            }
        }

        protected override Padding GroupHeaderPadding
        {
            get
            {
                // Left padding is 5 and the other three sides are 10.
                return new Padding(5, 10, 10, 10);
            }
        }

        protected override Image MinimizeButtonLeftImage
        {
            get
            {
                // The minimize and close buttons get no images and zero padding, and their
                // background glyphs further down are null as well.
                return null;
            }
        }

        protected override Image MinimizeButtonRightImage
        {
            get
            {
                return null;
            }
        }

        protected override Padding MinimizeButtonPadding
        {
            get
            {
                return new Padding(0);
            }
        }

        protected override Image CloseButtonImage
        {
            get
            {
                return null;
            }
        }

        protected override Padding CloseButtonPadding
        {
            get
            {
                return new Padding(0);
            }
        }

        protected override Color CaptionMinimizedContentDropDownTextColor
        {
            get
            {
                // new Color() is the default struct value, which equals Color.Empty.
                return new Color();
            }
        }

        /// <summary>
        /// The icon bar background, its header buttons and drop-down, and the Outlook header
        /// splitter all return null.
        /// </summary>
        protected override Glyph OutlookIconBarBackgroundGlyph
        {
            get
            {
                return null;
            }
        }

        protected override Glyph GroupHeaderBackgroundNormalGlyph
        {
            get
            {
                return _groupHeaderBackgroundNormalGlyph;
            }
        }

        protected override Glyph GroupHeaderBackgroundHoveredGlyph
        {
            get
            {
                return _groupHeaderBackgroundHoveredGlyph;
            }
        }

        /// <summary>
        /// Pressed and pressed-hovered headers both get the empty glyph, so only the normal and
        /// hovered header states carry a texture.
        /// </summary>
        protected override Glyph GroupHeaderBackgroundPressedGlyph
        {
            get
            {
                return _emptyGlyph;
            }
        }

        protected override Glyph GroupHeaderBackgroundPressedHoveredGlyph
        {
            get
            {
                return _emptyGlyph;
            }
        }

        /// <summary>
        /// All four Outlook group header states return null, unlike the grouped header states
        /// above, which return a texture or the empty glyph.
        /// </summary>
        protected override Glyph OutlookGroupHeaderBackgroundNormalGlyph
        {
            get
            {
                return null;
            }
        }

        protected override Glyph OutlookGroupHeaderBackgroundHoveredGlyph
        {
            get
            {
                return null;
            }
        }

        protected override Glyph OutlookGroupHeaderBackgroundPressedGlyph
        {
            get
            {
                return null;
            }
        }

        protected override Glyph OutlookGroupHeaderBackgroundPressedHoveredGlyph
        {
            get
            {
                return null;
            }
        }

        protected override Glyph GroupHeaderExpandButtonCollapsedGlyph
        {
            get
            {
                // Collapsed and expanded are separate resource textures, picked by the header's
                // expansion state.
                return ExpandButtonCollapsedGlyph;
            }
        }

        protected override Glyph GroupHeaderExpandButtonExpandedGlyph
        {
            get
            {
                return ExpandButtonExpandedGlyph;
            }
        }

        protected override Color GroupHeaderTextColor
        {
            get
            {
                return Color.White;
            }
        }

        protected override Glyph OutlookHeadersSplitterBackgroundGlyph
        {
            get
            {
                return null;
            }
        }

        protected override Glyph OutlookHeadersSplitterGripperGlyph
        {
            get
            {
                return null;
            }
        }

        protected override Glyph CaptionBackgroundGlyph
        {
            get
            {
                // The caption has one texture for all states.
                return _captionBackgroundNormalGlyph;
            }
        }

        protected override Glyph OutlookIconBarHeaderButtonBackgroundNormalGlyph
        {
            get
            {
                return null;
            }
        }

        protected override Glyph OutlookIconBarHeaderButtonBackgroundHoveredGlyph
        {
            get
            {
                return null;
            }
        }

        protected override Glyph OutlookIconBarHeaderButtonBackgroundPressedGlyph
        {
            get
            {
                return null;
            }
        }

        protected override Glyph OutlookIconBarHeaderButtonBackgroundPressedHoveredGlyph
        {
            get
            {
                return null;
            }
        }

        protected override Glyph NavigationBarBackgroundGlyph
        {
            get
            {
                // The bar background returns the empty glyph rather than null.
                return _emptyGlyph;
            }
        }

        protected override Glyph OutlookIconBarDropDownBackgroundNormalGlyph
        {
            get
            {
                return null;
            }
        }

        protected override Glyph OutlookIconBarDropDownBackgroundHoveredGlyph
        {
            get
            {
                return null;
            }
        }

        protected override Glyph OutlookIconBarDropDownBackgroundPressedGlyph
        {
            get
            {
                return null;
            }
        }

        protected override Glyph NavigationBarOutlookIconBarDropDownForegroundGlyph
        {
            get
            {
                return null;
            }
        }

        protected override Glyph MinimizeButtonBackgroundNormalGlyph
        {
            get
            {
                return null;
            }
        }

        protected override Glyph MinimizeButtonBackgroundHoveredGlyph
        {
            get
            {
                return null;
            }
        }

        protected override Glyph CloseButtonBackgroundNormalGlyph
        {
            get
            {
                return null;
            }
        }

        protected override Glyph CloseButtonBackgroundHoveredGlyph
        {
            get
            {
                return null;
            }
        }

        /// <summary>
        /// All parts of the minimized-content drop-down and popup return null.
        /// </summary>
        protected override Glyph MinimizedContentDropDownBackgroundNormalGlyph
        {
            get
            {
                return null;
            }
        }

        protected override Glyph MinimizedContentDropDownBackgroundHoveredGlyph
        {
            get
            {
                return null;
            }
        }

        protected override Glyph MinimizedContentDropDownBackgroundPressedGlyph
        {
            get
            {
                return null;
            }
        }

        protected override Glyph MinimizedContentPopupChildControlBackgroundGlyph
        {
            get
            {
                return null;
            }
        }

        protected override Glyph MinimizedContentPopupHResizerBackgroundGlyph
        {
            get
            {
                return null;
            }
        }

        protected override Glyph GroupHeaderUpperBorderLineGlyph
        {
            get
            {
                // The line above each group header gets the empty glyph.
                return _emptyGlyph;
            }
        }
    }
}
