/*
 * Registers a Vista product with three texture glyphs and a skin once per process, then points
 * each toggle state of every instance at one of those glyphs whenever its skin changes. Each
 * button is sized to the normal bitmap.
 */
namespace Elegant.Ui.Samples.ImageViewerSample
{
    using System;
    using System.Drawing.Drawing2D;

    /// <summary>
    /// The slide show button of the bottom pane: it stays pressed while the SlideShow command's
    /// data is true, and paints through glyphs made from its bitmaps.
    /// </summary>
    internal class VistaSlideShowToggleButton : ToggleButton
    {
        /// <summary>
        /// Runs before the first instance is built, so the glyphs and the skin are registered
        /// before any button exists.
        /// </summary>
        static VistaSlideShowToggleButton()
        {
            if (!SkinManager.ContainsProduct("Vista"))
                SkinManager.AddProduct("Vista");

            Glyph element;
            // The Normal glyph stands for the whole set: if it is already present, the other two
            // glyphs and the skin are taken as present too, and none is added again.
            if (!SkinManager.TryGetGlyph("VistaSlideShowToggleButton.Normal", out element))
            {
                AddGlyph("VistaSlideShowToggleButton.Normal", Properties.Resources.SlideShowButtonNormal);
                AddGlyph("VistaSlideShowToggleButton.Hovered", Properties.Resources.SlideShowButtonHovered);
                AddGlyph("VistaSlideShowToggleButton.Pressed", Properties.Resources.SlideShowButtonPressed);
                SkinManager.AddNewSkin("Vista", typeof(ButtonSkin), "VistaSlideShowToggleButton");
            }
        }

        private static void AddGlyph(string name, System.Drawing.Image texture)
        {
            // The cast holds because the glyph is created with typeof(TextureGlyph).
            // HighQualityBicubic smooths the bitmap when it is stretched.
            TextureGlyph textureGlyph = (TextureGlyph)SkinManager.AddNewGlyph("Vista", typeof(TextureGlyph), name);
            textureGlyph.Texture = texture;
            textureGlyph.InterpolationMode = InterpolationMode.HighQualityBicubic;
        }

        public VistaSlideShowToggleButton()
        {
            // Matches the normal bitmap's pixel size, so at the default size the glyph is drawn
            // without stretching.
            Size = Properties.Resources.SlideShowButtonNormal.Size;
        }

        protected override void OnSkinChanged(EventArgs e)
        {
            base.OnSkinChanged(e);

            // Runs after base.OnSkinChanged so these names override what the new skin set. Every
            // selected state shows the pressed bitmap, which keeps the button looking pressed
            // while it is on.
            Skin.GetPaintInformation(ToggleButtonState.Normal).BackgroundGlyphName = "VistaSlideShowToggleButton.Normal";
            Skin.GetPaintInformation(ToggleButtonState.Hovered).BackgroundGlyphName = "VistaSlideShowToggleButton.Hovered";
            Skin.GetPaintInformation(ToggleButtonState.Pressed).BackgroundGlyphName = "VistaSlideShowToggleButton.Pressed";
            Skin.GetPaintInformation(ToggleButtonState.SelectedNormal).BackgroundGlyphName = "VistaSlideShowToggleButton.Pressed";
            Skin.GetPaintInformation(ToggleButtonState.SelectedDisabled).BackgroundGlyphName = "VistaSlideShowToggleButton.Pressed";
            Skin.GetPaintInformation(ToggleButtonState.SelectedHovered).BackgroundGlyphName = "VistaSlideShowToggleButton.Pressed";
            Skin.GetPaintInformation(ToggleButtonState.SelectedPressed).BackgroundGlyphName = "VistaSlideShowToggleButton.Pressed";
            // Disabled reuses the hovered bitmap, since only three glyphs are registered.
            Skin.GetPaintInformation(ToggleButtonState.Disabled).BackgroundGlyphName = "VistaSlideShowToggleButton.Hovered";
        }

        /// <summary>
        /// Matches the skin name passed to AddNewSkin in the static constructor.
        /// </summary>
        public override string ContextId
        {
            get { return "VistaSlideShowToggleButton"; }
        }
    }
}
