/*
 * Styles the items inside navigation bar groups for the space theme. Every item text state is
 * white, the container and normal items get an empty glyph, and hovered and selected items get
 * textures from the project resources.
 */
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Samples.NavigationBarSample
{
    internal class SpaceNavigationBarGroupItemsContainerPaintManager : NavigationBarGroupItemsContainerPaintManagerOffice2007ThemeBase
    {
        /// <summary>
        /// Built with no image and shared by the container and normal-item backgrounds.
        /// </summary>
        private static readonly TextureGlyph EmptyGlyph = new TextureGlyph();

        /// <summary>
        /// The hovered texture keeps a 6-pixel bottom Padding, and the selected texture has none.
        /// </summary>
        private static readonly TextureGlyph
            ItemHoveredGlyph =
                new TextureGlyph(Properties.Resources.SpaceItemHovered, new Padding(0, 0, 0, 6));

        private static readonly TextureGlyph ItemSelectedGlyph =
            new TextureGlyph(Properties.Resources.SpaceItemSelected, new Padding(0, 0, 0, 0));

        protected override Color ItemNormalTextColor
        {
            get { return Color.White; }
        }

        protected override Color ItemSelectedTextColor
        {
            get { return Color.White; }
        }

        protected override Color ItemHoveredTextColor
        {
            get { return Color.White; }
        }

        protected override Color ItemDisabledTextColor
        {
            get { return Color.White; }
        }

        protected override Glyph ContainerBackgroundGlyph
        {
            get { return EmptyGlyph; }
        }

        protected override Glyph ItemNormalBackgroundGlyph
        {
            get { return EmptyGlyph; }
        }

        protected override Glyph ItemHoveredBackgroundGlyph
        {
            get { return ItemHoveredGlyph; }
        }

        protected override Glyph ItemSelectedBackgroundGlyph
        {
            get { return ItemSelectedGlyph; }
        }

        protected override Glyph ItemSelectedHoveredBackgroundGlyph
        {
            // Selected-and-hovered reuses the selected texture and the text stays white, so
            // hovering a selected item changes neither background nor text.
            get { return ItemSelectedGlyph; }
        }
    }
}
