/*
 * A toggle button whose background is drawn from three bitmap glyphs registered under a "Vista"
 * product in the shared skin manager. The static constructor registers the glyphs and a ButtonSkin
 * before any instance is built. Each time an instance's skin changes, it points every toggle state
 * at one of those glyph names, so all selected states reuse the pressed image and the disabled
 * state reuses the hovered one.
 */
namespace Elegant.Ui.Samples.DataBindingSample
{
    using System;
    using System.Windows.Forms;
    using System.Drawing.Drawing2D;

    internal class VistaSlideShowButton : ToggleButton
    {
        static VistaSlideShowButton()
        {
            AddSkin();
        }

        private static void AddSkin()
        {
            if (!SkinManager.ContainsProduct("Vista"))
                SkinManager.AddProduct("Vista");

            Glyph element;
            // Only the Normal glyph is checked; if it already exists, the Hovered and Pressed
            // glyphs and the skin are taken as registered and nothing is added.
            if (!SkinManager.TryGetGlyph("VistaSlideShowButton.Normal", out element))
            {
                TextureGlyph textureGlyph = (TextureGlyph)SkinManager.AddNewGlyph(
                    "Vista",
                    typeof(TextureGlyph),
                    "VistaSlideShowButton.Normal");
                textureGlyph.Texture = Properties.Resources.SlideShowButtonNormal;
                // Bicubic interpolation matters only when the texture is drawn at a size other
                // than its own.
                textureGlyph.InterpolationMode = InterpolationMode.HighQualityBicubic;

                textureGlyph = (TextureGlyph)SkinManager.AddNewGlyph(
                    "Vista",
                    typeof(TextureGlyph),
                    "VistaSlideShowButton.Hovered");
                textureGlyph.Texture = Properties.Resources.SlideShowButtonHovered;
                textureGlyph.InterpolationMode = InterpolationMode.HighQualityBicubic;

                textureGlyph = (TextureGlyph)SkinManager.AddNewGlyph(
                    "Vista",
                    typeof(TextureGlyph),
                    "VistaSlideShowButton.Pressed");
                textureGlyph.Texture = Properties.Resources.SlideShowButtonPressed;
                textureGlyph.InterpolationMode = InterpolationMode.HighQualityBicubic;

                // The skin name matches the string that ContextId returns.
                SkinManager.AddNewSkin("Vista", typeof(ButtonSkin), "VistaSlideShowButton");
            }
        }

        public VistaSlideShowButton()
        {
            // Sizing the control to the normal bitmap lets the image draw at its own size by
            // default.
            Size = Properties.Resources.SlideShowButtonNormal.Size;
        }

        protected override void OnSkinChanged(EventArgs e)
        {
            // The base call runs first so that Skin holds the new skin before its paint
            // information is overwritten.
            base.OnSkinChanged(e);

            Skin.GetPaintInformation(ToggleButtonState.Normal).BackgroundGlyphName =
                "VistaSlideShowButton.Normal";
            Skin.GetPaintInformation(ToggleButtonState.Hovered).BackgroundGlyphName =
                "VistaSlideShowButton.Hovered";
            Skin.GetPaintInformation(ToggleButtonState.Pressed).BackgroundGlyphName =
                "VistaSlideShowButton.Pressed";
            Skin.GetPaintInformation(ToggleButtonState.SelectedNormal).BackgroundGlyphName =
                "VistaSlideShowButton.Pressed";
            Skin.GetPaintInformation(ToggleButtonState.SelectedDisabled).BackgroundGlyphName =
                "VistaSlideShowButton.Pressed";
            Skin.GetPaintInformation(ToggleButtonState.SelectedHovered).BackgroundGlyphName =
                "VistaSlideShowButton.Pressed";
            Skin.GetPaintInformation(ToggleButtonState.SelectedPressed).BackgroundGlyphName =
                "VistaSlideShowButton.Pressed";
            // Unselected Disabled shows the hovered image, while SelectedDisabled above shows the
            // pressed one.
            Skin.GetPaintInformation(ToggleButtonState.Disabled).BackgroundGlyphName =
                "VistaSlideShowButton.Hovered";
        }

        public override string ContextId
        {
            get
            {
                return "VistaSlideShowButton";
            }
        }
    }
}
