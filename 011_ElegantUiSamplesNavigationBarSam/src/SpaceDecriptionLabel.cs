/*
 * Label that draws its background as a texture glyph from the resources, stretched over the whole
 * client area in place of the normal background, with light gray text padded 6 pixels from each
 * edge.
 */
using System.Drawing;
using System.Windows.Forms;
using Elegant.Ui.Samples.NavigationBarSample.Properties;

namespace Elegant.Ui.Samples.NavigationBarSample
{
	internal class SpaceDecriptionLabel : Label
	{
		#region Private Static Fields

		private static readonly TextureGlyph BackgroundGlyph = new TextureGlyph(Resources.SpaceLabel, new Padding(2));

		#endregion

		#region Public Instance Constructors

		public SpaceDecriptionLabel()
		{
			UseVisualThemeForForeground = false;
			ForeColor = Color.LightGray;
			Padding = new Padding(6);
		}

		#endregion

		#region Protected Instance Methods

		protected override void OnPaintBackground(PaintEventArgs pevent)
		{
			BackgroundGlyph.Render(this, pevent.Graphics, ClientRectangle);
		}

		#endregion
	}
}
