/*
 * Defines a skinned Next button drawn from four bitmap resources. A static constructor adds a
 * "Vista" product, four texture glyphs named VistaNextButton.Normal, Hovered, Pressed and
 * Disabled, and a ButtonSkin named VistaNextButton. Each instance sizes itself to the normal
 * bitmap. Whenever its skin changes, it points the background of each button state at one of those
 * glyph names.
 */
using System;
using System.Drawing;
using System.Drawing.Drawing2D;

namespace Elegant.Ui.Samples.DataBindingSample {
	/// <summary>
	/// Control the Next button of the application.
	/// </summary>
	internal class VistaNextButton : Button {
		/// <summary>
		/// Runs once before the first instance is created, so the glyphs and skin exist before any
		/// OnSkinChanged refers to them by name.
		/// </summary>
		static VistaNextButton() {
			AddSkin();
		}

		/// <summary>
		/// Adds the skin.
		/// </summary>
		private static void AddSkin() {
			// Checking to avoid a duplicated entry
			if (!SkinManager.ContainsProduct("Vista")) {
				SkinManager.AddProduct("Vista");
			}

			//------------------------------------------------------------------
			// Checking to avoid a duplicated entry

			Glyph glyph;

			// Only the Normal glyph is checked; finding it is taken to mean that all four glyphs
			// and the skin were already added together, so a second call skips the whole block.
			if (!SkinManager.TryGetGlyph("VistaNextButton.Normal", out glyph)) {
				TextureGlyph textureGlyph;

				textureGlyph = (TextureGlyph)SkinManager.AddNewGlyph("Vista", typeof(TextureGlyph), "VistaNextButton.Normal");
				textureGlyph.Texture = Properties.Resources.NextButtonNormal;
				textureGlyph.InterpolationMode = InterpolationMode.HighQualityBicubic; // To avoid yellow spots

				textureGlyph = (TextureGlyph)SkinManager.AddNewGlyph("Vista", typeof(TextureGlyph), "VistaNextButton.Hovered");
				textureGlyph.Texture = Properties.Resources.NextButtonHovered;
				textureGlyph.InterpolationMode = InterpolationMode.HighQualityBicubic;

				textureGlyph = (TextureGlyph)SkinManager.AddNewGlyph("Vista", typeof(TextureGlyph), "VistaNextButton.Pressed");
				textureGlyph.Texture = Properties.Resources.NextButtonPressed;
				textureGlyph.InterpolationMode = InterpolationMode.HighQualityBicubic;

				textureGlyph = (TextureGlyph)SkinManager.AddNewGlyph("Vista", typeof(TextureGlyph), "VistaNextButton.Disabled");
				textureGlyph.Texture = Properties.Resources.NextButtonDisabled;
				textureGlyph.InterpolationMode = InterpolationMode.HighQualityBicubic;

				//------------------------------------------------------------------

				SkinManager.AddNewSkin("Vista", typeof(ButtonSkin), "VistaNextButton");
			}
		}

		/// <summary>
		/// Initializes a new instance of the <see cref="VistaNextButton"/> class.
		/// </summary>
		public VistaNextButton() {
			// Adjust the size

			Size = Properties.Resources.NextButtonNormal.Size;
		}

		#region Overrides

		/// <summary>
		/// Calls base first so that Skin holds the new skin, then sets every state's background.
		/// The three-state entries reuse the two-state glyphs; for example, ThreeStatePressed and
		/// ThreeStateDisabled both show the Hovered image.
		/// </summary>
		protected override void OnSkinChanged(EventArgs e) {
			base.OnSkinChanged(e);

			Skin.GetPaintInformation(ButtonState.Normal).BackgroundGlyphName = "VistaNextButton.Normal";
			Skin.GetPaintInformation(ButtonState.Hovered).BackgroundGlyphName = "VistaNextButton.Hovered";
			Skin.GetPaintInformation(ButtonState.Pressed).BackgroundGlyphName = "VistaNextButton.Pressed";
			Skin.GetPaintInformation(ButtonState.Disabled).BackgroundGlyphName = "VistaNextButton.Disabled";
			Skin.GetPaintInformation(ButtonState.ThreeStateNormal).BackgroundGlyphName = "VistaNextButton.Normal";
			Skin.GetPaintInformation(ButtonState.ThreeStateHovered).BackgroundGlyphName = "VistaNextButton.Hovered";
			Skin.GetPaintInformation(ButtonState.ThreeStatePressed).BackgroundGlyphName = "VistaNextButton.Hovered";
			Skin.GetPaintInformation(ButtonState.ThreeStatePartiallyPressed).BackgroundGlyphName = "VistaNextButton.Pressed";
			Skin.GetPaintInformation(ButtonState.ThreeStateDisabled).BackgroundGlyphName = "VistaNextButton.Hovered";
		}

		/// <summary>
		/// Returns the same string as the skin name passed to AddNewSkin in AddSkin.
		/// </summary>
		public override string ContextId {
			get { return "VistaNextButton"; }
		}
		#endregion
	}
}
