/*
 * Builds a navigation button whose four images come from the sample's resources, registering them
 * as texture glyphs in a "Vista" skin product. The static constructor registers the glyphs and a
 * ButtonSkin under the name ContextId returns. Each time the skin changes, the button points its
 * nine states at those four glyph names. The instance constructor sizes the button to the normal
 * image.
 */
using System;
using Elegant.Ui.Samples.DataBindingSample.Properties;

namespace Elegant.Ui.Samples.DataBindingSample
{
    class VistaPreviousButton : Button
    {
        static VistaPreviousButton()
        {
            AddSkin();
        }

        private static void AddSkin()
        {
            // The product must exist before any glyph or skin can be added under "Vista".
            if (!SkinManager.ContainsProduct("Vista"))
                SkinManager.AddProduct("Vista");

            Glyph glyph;
            // Only the Normal glyph is tested: if it already exists, none of the four glyphs or
            // the skin is added again.
            if (!SkinManager.TryGetGlyph("VistaPreviousButton.Normal", out glyph))
            {
                TextureGlyph textureGlyph = (TextureGlyph)SkinManager.AddNewGlyph("Vista", typeof(TextureGlyph), "VistaPreviousButton.Normal");
                textureGlyph.Texture = Resources.PreviousButtonNormal;
                // Bicubic interpolation is used whenever a texture is drawn at a size other than
                // its own.
                textureGlyph.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic;

                textureGlyph = (TextureGlyph)SkinManager.AddNewGlyph("Vista", typeof(TextureGlyph), "VistaPreviousButton.Hovered");
                textureGlyph.Texture = Resources.PreviousButtonHovered;
                textureGlyph.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic;

                textureGlyph = (TextureGlyph)SkinManager.AddNewGlyph("Vista", typeof(TextureGlyph), "VistaPreviousButton.Pressed");
                textureGlyph.Texture = Resources.PreviousButtonPressed;
                textureGlyph.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic;

                textureGlyph = (TextureGlyph)SkinManager.AddNewGlyph("Vista", typeof(TextureGlyph), "VistaPreviousButton.Disabled");
                textureGlyph.Texture = Resources.PreviousButtonDisabled;
                textureGlyph.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.HighQualityBicubic;

                // The skin is added last, after every glyph named in OnSkinChanged exists.
                SkinManager.AddNewSkin("Vista", typeof(ButtonSkin), "VistaPreviousButton");
            }
        }

        public VistaPreviousButton()
        {
            // The button starts at the normal image's pixel size.
            Size = Resources.PreviousButtonNormal.Size;
        }

        protected override void OnSkinChanged(EventArgs e)
        {
            // The base call runs first, so the glyph names below are written onto whatever Skin it
            // leaves in place.
            base.OnSkinChanged(e);

            Skin.GetPaintInformation(ButtonState.Normal).BackgroundGlyphName = "VistaPreviousButton.Normal";
            // Focused draws the hovered image.
            Skin.GetPaintInformation(ButtonState.Focused).BackgroundGlyphName = "VistaPreviousButton.Hovered";
            Skin.GetPaintInformation(ButtonState.Pressed).BackgroundGlyphName = "VistaPreviousButton.Pressed";
            Skin.GetPaintInformation(ButtonState.Disabled).BackgroundGlyphName = "VistaPreviousButton.Disabled";
            // Checked states reuse the unchecked images, so a checked button looks the same as an
            // unchecked one.
            Skin.GetPaintInformation(ButtonState.Checked).BackgroundGlyphName = "VistaPreviousButton.Normal";
            Skin.GetPaintInformation(ButtonState.CheckedHovered).BackgroundGlyphName = "VistaPreviousButton.Hovered";
            Skin.GetPaintInformation(ButtonState.CheckedFocused).BackgroundGlyphName = "VistaPreviousButton.Hovered";
            Skin.GetPaintInformation(ButtonState.CheckedPressed).BackgroundGlyphName = "VistaPreviousButton.Pressed";
            Skin.GetPaintInformation(ButtonState.Hovered).BackgroundGlyphName = "VistaPreviousButton.Hovered";
        }

        public override string ContextId
        {
            get
            {
                // Matches the skin name registered in AddSkin.
                return "VistaPreviousButton";
            }
        }
    }
}
