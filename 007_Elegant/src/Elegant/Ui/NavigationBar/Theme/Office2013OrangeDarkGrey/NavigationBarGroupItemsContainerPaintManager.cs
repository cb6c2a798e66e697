/*
 * Gives the navigation bar's items container its text colors and state backgrounds for this theme.
 * Normal, selected and hovered text share one dark grey, and disabled text uses a lighter grey.
 * Every background glyph except the container's is built on first read and then cached. The
 * container background returns Glyph.Empty.
 */
using System.Drawing;
using System.Windows.Forms;
using Elegant.Ui.Properties;

namespace Elegant.Ui.NavigationBar.Theme.Office2013OrangeDarkGrey
{
	public class NavigationBarGroupItemsContainerPaintManager : NavigationBarGroupItemsContainerPaintManagerOffice2007ThemeBase
	{
		protected override Color ItemNormalTextColor
		{
			get
			{
				return Color.FromArgb(59, 59, 59);
			}
		}

		protected override Color ItemSelectedTextColor
		{
			get
			{
				return Color.FromArgb(59, 59, 59);
			}
		}

		protected override Color ItemHoveredTextColor
		{
			get
			{
				return Color.FromArgb(59, 59, 59);
			}
		}

		protected override Color ItemDisabledTextColor
		{
			get
			{
				return Color.FromArgb(160, 160, 160);
			}
		}

		#region NavigationBarGroupItemsContainerPaintManagerOffice2007ThemeBase

		/// <summary>
		/// Transparent and cached, so unselected, unhovered items show no texture.
		/// </summary>
		private Glyph _itemNormalBackgroundGlyph;
		protected override Glyph ItemNormalBackgroundGlyph
		{
			get
			{
				if (_itemNormalBackgroundGlyph == null)
				{
					_itemNormalBackgroundGlyph = new Glyph(Color.Transparent, "");
				}

				return _itemNormalBackgroundGlyph;
			}
		}

		private Glyph _itemHoveredBackgroundGlyph;
		/// <summary>
		/// Hovered and selected get a top padding of 2; the selected-hovered glyph below uses 3.
		/// </summary>
		protected override Glyph ItemHoveredBackgroundGlyph
		{
			get
			{
				if (_itemHoveredBackgroundGlyph == null)
				{
					_itemHoveredBackgroundGlyph = new TextureGlyph(Resources.NavigationBarItemBackgroundHovered, new Padding(1, 2, 1, 1));
				}

				return _itemHoveredBackgroundGlyph;
			}
		}

		private Glyph _itemSelectedBackgroundGlyph;
		protected override Glyph ItemSelectedBackgroundGlyph
		{
			get
			{
				if (_itemSelectedBackgroundGlyph == null)
				{
					_itemSelectedBackgroundGlyph = new TextureGlyph(Resources.NavigationBarItemBackgroundPressed, new Padding(1, 2, 1, 1));
				}

				return _itemSelectedBackgroundGlyph;
			}
		}

		private Glyph _itemSelectedHoveredBackgroundGlyph;
		protected override Glyph ItemSelectedHoveredBackgroundGlyph
		{
			get
			{
				if (_itemSelectedHoveredBackgroundGlyph == null)
				{
					_itemSelectedHoveredBackgroundGlyph = new TextureGlyph(Resources.NavigationBarItemBackgroundPressedHovered, new Padding(1, 3, 1, 1));
				}

				return _itemSelectedHoveredBackgroundGlyph;
			}
		}

		/// <summary>
		/// The container itself has no background glyph.
		/// </summary>
		protected override Glyph ContainerBackgroundGlyph
		{
			get
			{
				return Glyph.Empty;
			}
		}

		#endregion
	}
}
