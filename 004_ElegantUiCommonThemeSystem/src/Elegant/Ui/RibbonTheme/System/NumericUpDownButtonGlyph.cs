/*
 * Draws one spin button of a numeric up-down control, up or down as chosen by UpButton. With an
 * active theme it builds a VisualStyleRenderer element from the hover, enabled and pressed state;
 * without a theme it draws a classic scroll button. In right-to-left layout the themed button is
 * first drawn into an offscreen bitmap widened by the correction offset. That bitmap is then
 * placed through a TextureGlyph that fills the bounds.
 */
#region Using Directives

using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;
using System.Xml.Serialization;

#endregion Using Directives

namespace Elegant.Ui.RibbonTheme.System
{
	using ButtonState = global::System.Windows.Forms.ButtonState;
	[Serializable]
	public class NumericUpDownButtonGlyph : Glyph
	{
		#region Fields

		private bool _UpButton;

		#endregion Fields

		#region Methods

		public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {
			// The cast relies on control being this library's Control, which exposes State and
			// Hovered.
			Control numericUpDown = (Control)control;
			bool pressed = numericUpDown.State.Equals(NumericUpDownButtonState.Pressed);
			if (UxThemeUtilities.IsThemed()) {
				VisualStyleRenderer renderer;
				if (this.UpButton) {
					renderer = new VisualStyleRenderer(numericUpDown.Hovered ? VisualStyleElement.Spin.Up.Hot : VisualStyleElement.Spin.Up.Normal);
				} else {
					renderer = new VisualStyleRenderer(numericUpDown.Hovered ? VisualStyleElement.Spin.Down.Hot : VisualStyleElement.Spin.Down.Normal);
				}
				// Disabled takes priority over pressed, and either one replaces the hot or normal
				// element chosen above.
				if (!control.Enabled) {
					renderer.SetParameters(this.UpButton ? VisualStyleElement.Spin.Up.Disabled : VisualStyleElement.Spin.Down.Disabled);
				} else if (pressed) {
					renderer.SetParameters(this.UpButton ? VisualStyleElement.Spin.Up.Pressed : VisualStyleElement.Spin.Down.Pressed);
				}
				if (control.RightToLeft == RightToLeft.Yes) {
					// bounds is a value copy, so widening it affects only this call.
					bounds.Width += Control.RtlCorrectionOffset;
					using (Bitmap bitmap = new Bitmap(bounds.Width, bounds.Height)) {
						using (Graphics tmpGraphics = Graphics.FromImage(bitmap)) {
							renderer.DrawBackground(tmpGraphics, new Rectangle(Point.Empty, bounds.Size));
						}
						using (TextureGlyph textureGlyph = new TextureGlyph("", Padding.Empty, bitmap)) {
							textureGlyph.GlyphAlignment = DockStyle.Fill;
							textureGlyph.Render(control, g, bounds);
						}
					}
				} else {
					renderer.DrawBackground(g, bounds);
				}
			} else {
				if (this.UpButton) {
					// Here pressed takes priority over disabled, the opposite of the themed
					// branch.
					ControlPaint.DrawScrollButton(g, bounds, ScrollButton.Up, pressed ? ButtonState.Pushed : (control.Enabled ? ButtonState.Normal : ButtonState.Inactive));
				} else {
					ControlPaint.DrawScrollButton(g, bounds, ScrollButton.Down, pressed ? ButtonState.Pushed : (control.Enabled ? ButtonState.Normal : ButtonState.Inactive));
				}
			}
		}

		#endregion Methods

		#region Properties

		public bool UpButton {
			get {
				return _UpButton;
			}
			set {
				_UpButton = value;
			}
		}

		#endregion Properties
	}
}
